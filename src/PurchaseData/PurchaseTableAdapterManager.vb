Imports App.Data

Namespace PurchaseData

'''<summary>
'''The order in which UpdateAll writes inserted and updated rows; deleted rows come last.
'''</summary>
Public Enum UpdateOrderOption
    InsertUpdateDelete = 0
    UpdateInsertDelete = 1
End Enum

Partial Public Class PurchaseTableAdapterManager

    '''<summary>
    '''Writes the dataset's added, changed and deleted rows through the table adapter, and returns
    '''the number of rows written.
    '''</summary>
    Public Overridable Function UpdateAll(ByVal dataSet As RecordDataSet) As Integer
        If (dataSet Is Nothing) Then
            Throw New ArgumentNullException("dataSet")
        End If
        If (dataSet.HasChanges = false) Then
            Return 0
        End If
        Dim result As Integer = 0
        Dim allChangedRows As New List(Of DataRow)
        Dim allAddedRows As New List(Of DataRow)
        If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
            result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
            result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
        Else
            result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
            result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
        End If
        result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
        Return result
    End Function
End Class
End Namespace
