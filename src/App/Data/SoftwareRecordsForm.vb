' Software records are loaded into a typed dataset when the form opens, shown in a grid through a
' binding source, and written back through the adapter manager when the navigator's save button is
' clicked. Closing the form, including through the exit menu item, asks whether to save, and a yes
' answer runs that same save path by clicking the button in code. The grid's error and row-leave
' handlers mark rows with error text so a user can see failed or unsaved edits.
Imports System.Data
Imports System.Data.SqlClient
Imports VistaDB.Provider

Imports System.Drawing.Color
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Namespace App.Data
Public Class SoftwareRecordsForm
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Having no As clause, this field is typed Object and starts as Nothing.
    ''' </summary>
    Dim objbindingsource

    Private Sub SoftwareRecordsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The designer sets ClearBeforeFill, so each Fill replaces the table's rows rather
            ' than adding to them. A failed load is reported, and the form then opens with an
            ' empty grid.
            Me.TableTableAdapter.Fill(Me.SoftwareDataSet.Table)
        Catch ex As Exception
            MsgBox("The records could not be loaded: " & ex.Message, vbExclamation)
        End Try
    End Sub
    ''' <summary>
    ''' Each context check uses equality, but the context is a flags value, so a combined context
    ''' such as Commit with Parsing prints none of the four specific lines.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        Console.WriteLine("Error happened " + e.Context.ToString())
        If (e.Context = DataGridViewDataErrorContexts.Commit) Then
            Console.WriteLine("Commit error")
        End If
        If (e.Context = DataGridViewDataErrorContexts.CurrentCellChange) Then
            Console.WriteLine("CurrencyManager error")
        End If
        If (e.Context = DataGridViewDataErrorContexts.Parsing) Then
            Console.WriteLine("Parsing error")
        End If
        If (e.Context = DataGridViewDataErrorContexts.LeaveControl) Then
            Console.WriteLine("LeaveControl error")
        End If

        ' Only constraint violations raised by the dataset, such as a duplicate key, are marked on
        ' the row and cell. Setting ThrowException to False stops the grid from throwing them.
        ' Other exceptions keep the grid's default handling.
        If (TypeOf (e.Exception) Is ConstraintException) Then
            Console.WriteLine("ConstraintException error")
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"
            e.ThrowException = False
        End If

    End Sub

    ''' <summary>
    ''' The row's error text is rebuilt each time the row is left, so the warning clears once
    ''' nothing is pending.
    ''' </summary>
    Private Sub dataGridView1_RowLeave(ByVal sender As Object, _
       ByVal e As DataGridViewRowEventArgs)

        Dim dataGridView As DataGridView = CType(sender, DataGridView)

        dataGridView.Rows(e.Row.Index).ErrorText = String.Empty
        ' HasChanges covers the whole dataset. Leaving any row therefore shows the warning while
        ' any other row still has unsaved edits, or while the current item is a row that has just
        ' been added.
        If (Me.SoftwareDataSet.HasChanges OrElse (Me.TableBindingSource.Current IsNot Nothing AndAlso CType(Me.TableBindingSource.Current, DataRowView).IsNew)) Then
            dataGridView.Rows(e.Row.Index).ErrorText = _
                  "The row has not been committed yet."
        End If
    End Sub


    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

    End Sub


    Private Sub ReflectionLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ReflectionLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReflectionLabel3.Click

    End Sub



    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub


    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.TabControlPanel4.Visible = False
    End Sub



    Private Sub SoftwareRecordsForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim notif_save = MsgBox("Save Configuration Settings did you save this form before or did you make any changes which you wish to save? - Click YES to SAVE settings, *** WARNING: Clicking OK will IGNORE any changes made in this form. *** ", vbYesNo, "SAVE Settings")
        ' Any answer other than Yes closes the form without saving. The close is not cancelled in
        ' either case.
        If notif_save = vbYes Then
            ' save settings here
            Me.TableBindingNavigatorSaveItem.PerformClick()
        End If

    End Sub


    ''' <summary>
    ''' The order matters. Validate commits the value in the active control, EndEdit pushes the
    ''' pending edit into its DataRow, and only then does UpdateAll send inserts, updates and
    ''' deletes. Skipping the first two steps would leave the last edit out of the save. Errors from
    ''' UpdateAll are not caught here.
    ''' </summary>
    Private Sub TableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TableBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SoftwareDataSet)
    End Sub

    Private Sub ExitToWindowsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToWindowsToolStripMenuItem.Click
        ' Close raises FormClosing, so the save prompt also appears on this path.
        Me.Close()
    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Label7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub aboutus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

    End Sub

    Private Sub exportDatabase(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportDatabaseToolStripMenuItem.Click

    End Sub

    Private Sub ReflectionLabel2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripTextBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
End Namespace
