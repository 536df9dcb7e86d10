Imports App.Data
Imports PurchaseData

Public Class SaveTests
    <Fact>
    Public Sub SaveButtonWritesPendingAddedChangedAndDeletedRows()
        Dim database As New TestDatabase()
        database.AddRecord(1, "Editor")
        database.AddRecord(2, "Compiler")
        Using form As New SoftwareRecordsForm()
            form.Show()
            Application.DoEvents()
            ' One add, one edit and one delete are pending when Save is clicked; afterwards the
            ' file holds record 1 renamed and the new record 3, with record 2 gone, so both counts
            ' come to 2.
            form.SoftwareDataSet.Table.Rows.Add(3, Nothing, "Debugger")
            form.SoftwareDataSet.Table.Rows.Find(1D)("Software_Name") = "Editor 2"
            form.SoftwareDataSet.Table.Rows.Find(2D).Delete()
            form.TableBindingNavigatorSaveItem.PerformClick()
            ' HasChanges false shows every written row was accepted in the dataset too.
            Assert.False(form.SoftwareDataSet.HasChanges())
        End Using
        Assert.Equal(2, database.Count("(Record_Number = 1 AND Software_Name = 'Editor 2') OR (Record_Number = 3 AND Software_Name = 'Debugger')"))
        Assert.Equal(2, database.Count("1 = 1"))
    End Sub

    <Fact>
    Public Sub UpdateAllWritesNothingWithoutChangesAndEveryChangeInEitherOrder()
        Dim database As New TestDatabase()
        database.AddRecord(1, "Editor")
        Dim manager As New PurchaseTableAdapterManager With {.TableAdapter = New PurchaseTableAdapter()}
        ' A null dataset throws before anything else is checked.
        Assert.Throws(Of ArgumentNullException)(Function() manager.UpdateAll(Nothing))
        Dim data As New RecordDataSet()
        manager.TableAdapter.Fill(data.Table)
        ' A freshly filled dataset has no changes, so UpdateAll returns 0 without writing.
        Assert.Equal(0, manager.UpdateAll(data))
        manager.UpdateOrder = UpdateOrderOption.UpdateInsertDelete
        data.Table.Rows.Find(1D)("Software_Name") = "Editor 2"
        data.Table.Rows.Add(2, Nothing, "Compiler")
        ' In update-then-insert order the edit of record 1 and the insert of record 2 each count
        ' once, giving 2.
        Assert.Equal(2, manager.UpdateAll(data))
        Assert.Equal(2, database.Count("Software_Name IN ('Editor 2', 'Compiler')"))
    End Sub
End Class
