Imports App.Data
Imports DevComponents.DotNetBar

Public Class MainWindowTests
    Private Shared Function TabButton(ByVal form As SoftwareRecordsForm, ByVal text As String) As Button
        ' The strip of tab buttons is the only FlowLayoutPanel among the tab control's children;
        ' Single throws unless exactly one button carries the given text.
        Return form.TabControl1.Controls.OfType(Of FlowLayoutPanel)().Single().Controls.OfType(Of Button)().Single(Function(b) b.Text = text)
    End Function

    <Fact>
    Public Sub OpensWithMenuNavigatorAndTabsThatShowTheirPanels()
        ' Made before the form so DataDirectory already points at a fresh database copy when the
        ' form loads its records.
        Dim database As New TestDatabase()
        Using form As New SoftwareRecordsForm()
            form.Show()
            Application.DoEvents()
            Assert.Equal(New String() {"Export Database", "About", "Exit"}, form.MainMenuToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray())
            Assert.True(form.TableBindingNavigator.Visible)
            Dim panels() As TabControlPanel = {form.TabControlPanel1, form.TabControlPanel2, form.TabControlPanel3, form.TabControlPanel4}
            ' On opening the first tab is selected, so only its panel shows.
            Assert.Equal(New Boolean() {True, False, False, False}, panels.Select(Function(p) p.Visible).ToArray())
            For Each item As TabItem In form.TabControl1.Tabs
                TabButton(form, item.Text).PerformClick()
                ' After each click only the panel attached to the clicked tab is visible; clicking
                ' the second tab expects {False, True, False, False}.
                Assert.Equal(panels.Select(Function(p) p Is item.AttachedControl).ToArray(), panels.Select(Function(p) p.Visible).ToArray())
            Next
            form.Button2.PerformClick()
            ' Button2 hides the fourth panel while its tab button stays in the strip.
            Assert.False(form.TabControlPanel4.Visible)
            Assert.True(TabButton(form, "TabItem4").Visible)
        End Using
    End Sub

    ''' <summary>
    ''' With Yes the edit of record 1 and the new record 2 both reach the file, so two rows match
    ''' and two exist; with No the file keeps only the unedited record 1, so none match and one row
    ''' remains.
    ''' </summary>
    <Theory>
    <InlineData("Yes", 2, 2)>
    <InlineData("No", 0, 1)>
    Public Sub ExitAsksWhetherToSaveAndWritesThePendingChangesOnlyOnYes(ByVal answer As String, ByVal changed As Integer, ByVal total As Integer)
        Dim database As New TestDatabase()
        database.AddRecord(1, "Editor")
        ' No Using block, since the exit item is expected to close and dispose the form, which the
        ' IsDisposed check confirms.
        Dim form As New SoftwareRecordsForm()
        form.Show()
        Application.DoEvents()
        form.SoftwareDataSet.Table.Rows.Find(1D)("Software_Name") = "Editor 2"
        form.SoftwareDataSet.Table.Rows.Add(2, Nothing, "Compiler")
        Assert.True(Prompt.Answer(form, answer, Sub() form.ExitToWindowsToolStripMenuItem.PerformClick()))
        Assert.True(form.IsDisposed)
        Assert.Equal(changed, database.Count("(Record_Number = 1 AND Software_Name = 'Editor 2') OR (Record_Number = 2 AND Software_Name = 'Compiler')"))
        Assert.Equal(total, database.Count("1 = 1"))
    End Sub
End Class
