Imports App.Data
Imports PurchaseData

Public Class TableAdapterTests
    ' The 17 column values in the table's order, as the adapter's Insert, Update and Delete take them.
    Private Shared Function Values(ByVal number As Decimal, ByVal software As String, ByVal price As Decimal?) As Object()
        ' Positions follow RecordTable's columns: the number at 0, Software_Name at 2, First_Name
        ' at 4 (always "Ann", as AddRecord writes) and Price_Paid at 15; every other column is
        ' Nothing.
        Return New Object() {number, Nothing, software, Nothing, "Ann", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, price, Nothing}
    End Function

    Private Shared Function Invoke(ByVal adapter As PurchaseTableAdapter, ByVal name As String, ByVal ParamArray arguments()() As Object) As Integer
        ' Calls the named method late-bound with every array joined into one flat argument list,
        ' so two 17-value arrays make a 34-argument call and the count of values picks the
        ' overload.
        Return CInt(CallByName(adapter, name, CallType.Method, arguments.SelectMany(Function(a) a).ToArray()))
    End Function

    <Fact>
    Public Sub OpeningTheWindowLoadsTheRecordsIntoTheGridAndNavigator()
        Dim database As New TestDatabase()
        database.AddRecord(1, "Editor")
        ' The price goes into the SQL as literal text and reads back as the Decimal 12.5D.
        database.AddRecord(2, "Compiler", "12.5")
        Using form As New SoftwareRecordsForm()
            form.Show()
            Application.DoEvents()
            Assert.Equal(12.5D, form.SoftwareDataSet.Table.Rows.Find(2D)("Price_Paid"))
            form.TabControl1.SelectedTabIndex = form.TabControl1.Tabs.IndexOf(form.TabItem2)
            Application.DoEvents()
            ' New-record rows are left out, so the count is the two loaded records whatever the
            ' grid allows.
            Assert.Equal(2, form.DataGridViewX1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
            Assert.Equal("of 2", form.BindingNavigatorCountItem.Text)
            ' Moving next from the first position makes the second loaded row, Compiler, current.
            form.BindingNavigatorMoveNextItem.PerformClick()
            Assert.Equal("Compiler", CType(form.TableBindingSource.Current, DataRowView)("Software_Name"))
        End Using
    End Sub

    <Fact>
    Public Sub WindowSaysTheRecordsCouldNotBeLoadedAndOpensWithAnEmptyGridWhenTheDatabaseLacksTheTable()
        ' Without the copied file the database lacks SQLTable, so loading the records fails when
        ' the form opens.
        Dim database As New TestDatabase(withTable:=False)
        Using form As New SoftwareRecordsForm()
            ' Show runs the load, so the helper must wrap it; True means a message box appeared
            ' and was answered with OK.
            Assert.True(Prompt.Answer(form, "OK", Sub() form.Show()))
            Application.DoEvents()
            Assert.True(form.Visible)
            Assert.Equal(0, form.SoftwareDataSet.Table.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub FillAndGetDataReadEveryRow()
        Dim database As New TestDatabase()
        database.AddRecord(1, "Editor")
        database.AddRecord(2, "Compiler")
        Dim adapter As New PurchaseTableAdapter()
        Dim table As New RecordDataSet.RecordTable()
        ' Fill returns the number of rows loaded, two here, and GetData returns a new table
        ' holding the same rows.
        Assert.Equal(2, adapter.Fill(table))
        Assert.Equal(2, adapter.GetData().Rows.Count)
    End Sub

    <Fact>
    Public Sub FillByAndGetDataByReadTheRowsWhoseSoftwareNameIsLikeThePattern()
        Dim database As New TestDatabase()
        database.AddRecord(1, "Editor")
        database.AddRecord(2, "Compiler")
        database.AddRecord(3, "Editor Pro")
        Dim adapter As New PurchaseTableAdapter()
        Dim table As New RecordDataSet.RecordTable()
        ' The pattern matches as in LIKE, so "Editor%" picks records 1 and 3; the sorted numbers
        ' check which rows came back, not their order.
        Assert.Equal(2, adapter.FillBy(table, "Editor%"))
        Assert.Equal(New Decimal() {1, 3}, table.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("Record_Number"))).OrderBy(Function(n) n).ToArray())
        Assert.Equal("Compiler", adapter.GetDataBy("Comp%").Rows.Cast(Of DataRow)().Single()("Software_Name"))
        ' A pattern that matches nothing leaves the table empty.
        Assert.Equal(0, adapter.FillBy(table, "Debugger"))
        ' The rows from the earlier FillBy are cleared, not kept.
        Assert.Equal(0, table.Rows.Count)
        Assert.Equal(0, adapter.GetDataBy("Debugger").Rows.Count)
    End Sub

    <Fact>
    Public Sub InsertUpdateAndDeleteByValuesWriteTheFile()
        Dim database As New TestDatabase()
        Dim adapter As New PurchaseTableAdapter()
        ' Insert returns the rows written, and Nothing for the price is stored as NULL.
        Assert.Equal(1, Invoke(adapter, "Insert", Values(1, "Editor", Nothing)))
        Assert.Equal(1, database.Count("Record_Number = 1 AND Software_Name = 'Editor' AND First_Name = 'Ann' AND Price_Paid IS NULL"))
        ' The form with 17 new values may change the key; the one with 16 keeps the original key.
        Assert.Equal(1, Invoke(adapter, "Update", Values(2, "Editor", 9.5D), Values(1, "Editor", Nothing)))
        Assert.Equal(1, database.Count("Record_Number = 2 AND Price_Paid = 9.5"))
        ' Skip(1) drops the key, leaving 16 new values plus 17 originals, so Software_Name becomes
        ' "Editor 2" while Record_Number stays 2 and the skipped 0 is never used.
        Assert.Equal(1, Invoke(adapter, "Update", Values(0, "Editor 2", 9.5D).Skip(1).ToArray(), Values(2, "Editor", 9.5D)))
        Assert.Equal(1, database.Count("Record_Number = 2 AND Software_Name = 'Editor 2'"))
        ' Delete matches on all 17 original values and removes the last row.
        Assert.Equal(1, Invoke(adapter, "Delete", Values(2, "Editor 2", 9.5D)))
        Assert.Equal(0, database.Count("1 = 1"))
    End Sub

    <Fact>
    Public Sub UpdateAndDeleteWithStaleOriginalsTouchNothing()
        Dim database As New TestDatabase()
        database.AddRecord(1, "Editor", "5")
        Dim adapter As New PurchaseTableAdapter()
        ' Each stale original differs from the stored row in one value: price 6 instead of 5,
        ' price null instead of 5, or name Compiler instead of Editor, so Update and Delete match
        ' no row and return 0.
        For Each stale As Object() In {Values(1, "Editor", 6D), Values(1, "Editor", Nothing), Values(1, "Compiler", 5D)}
            Assert.Equal(0, Invoke(adapter, "Update", Values(1, "Other", 5D), stale))
            Assert.Equal(0, Invoke(adapter, "Delete", stale))
        Next
        ' After all six attempts the stored row is unchanged.
        Assert.Equal(1, database.Count("Record_Number = 1 AND Software_Name = 'Editor' AND Price_Paid = 5"))
    End Sub

    <Fact>
    Public Sub UpdateOfATableADataSetARowAndRowsWritesTheirChanges()
        Dim database As New TestDatabase()
        database.AddRecord(1, "Editor")
        database.AddRecord(2, "Compiler")
        Dim adapter As New PurchaseTableAdapter()
        Dim data As New RecordDataSet()
        adapter.Fill(data.Table)
        data.Table.Rows.Add(3, Nothing, "Debugger")
        ' Update of a table writes only its pending rows, here the one added row.
        Assert.Equal(1, adapter.Update(data.Table))
        data.Table.Rows.Find(1D)("Software_Name") = "Editor 2"
        ' The earlier Update accepted record 3's insert, so only the edit of record 1 counts here.
        Assert.Equal(1, adapter.Update(data))
        Dim removed As DataRow = data.Table.Rows.Find(2D)
        removed.Delete()
        ' A single deleted row can be written on its own.
        Assert.Equal(1, adapter.Update(removed))
        data.Table.Rows.Find(3D)("Price_Paid") = 7D
        data.Table.Rows.Add(4, Nothing, "Profiler")
        ' Select with Added or ModifiedCurrent returns the new record 4 and the edited record 3,
        ' so two rows are written.
        Assert.Equal(2, adapter.Update(data.Table.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)))
        ' Records 1, 3 and 4 each match one branch, and with record 2 deleted the file holds three
        ' rows.
        Assert.Equal(3, database.Count("(Record_Number = 1 AND Software_Name = 'Editor 2') OR (Record_Number = 3 AND Price_Paid = 7) OR (Record_Number = 4 AND Software_Name = 'Profiler')"))
        Assert.Equal(3, database.Count("1 = 1"))
    End Sub
End Class
