Namespace App.Data
' The program's typed dataset: one table, "Table", with the columns that the form's grid binds.
Public Class RecordDataSet
    Inherits DataSet

    Private ReadOnly _table As New RecordTable

    Public Sub New()
        ' Adding the table here puts it in the dataset's Tables, so HasChanges and an Update over
        ' the whole dataset see its rows.
        Tables.Add(_table)
    End Sub

    Public ReadOnly Property Table() As RecordTable
        Get
            Return _table
        End Get
    End Property

    Public Class RecordTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Table")
            ' Record_Number is the only key column, so rows are found by a Decimal such as 1D, and
            ' adding a second row with a number already present throws a ConstraintException.
            PrimaryKey = New DataColumn() {Columns.Add("Record_Number", GetType(Decimal))}
            ' Columns keep this order, so Rows.Add(2, Nothing, "Compiler") fills Record_Number,
            ' Dates and Software_Name by position.
            For Each name As String In New String() {"Dates", "Software_Name", "Serial_Number", "First_Name", "Last_Name", "Address", "Street", "City", "State", "Zip_Code", "Country", "Business_Phone", "Cell_Phone", "Home_Phone"}
                Columns.Add(name, GetType(String))
            Next
            Columns.Add("Price_Paid", GetType(Decimal))
            Columns.Add("E_mail", GetType(String))
        End Sub
    End Class
End Class
End Namespace
