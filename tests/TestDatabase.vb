Imports VistaDB.Provider

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test works on its own copy of the shipped database file: the program's setting names the file
' in the application domain's DataDirectory, which this points at the copy's folder.
Public Class TestDatabase
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())

    Public Sub New(Optional ByVal withTable As Boolean = True)
        Directory.CreateDirectory(Folder)
        If withTable Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Records.db"), Path.Combine(Folder, "Records.db"))
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
    End Sub

    Public Function Execute(ByVal sql As String) As Object
        Using connection As New VistaDBConnection("Data Source=" & Path.Combine(Folder, "Records.db"))
            connection.Open()
            Return New VistaDBCommand(sql, connection).ExecuteScalar()
        End Using
    End Function

    Public Function Count(ByVal where As String) As Integer
        Return CInt(Execute("SELECT COUNT(*) FROM SQLTable WHERE " & where))
    End Function

    Public Sub AddRecord(ByVal number As Integer, ByVal software As String, Optional ByVal price As String = "NULL")
        Execute("INSERT INTO SQLTable (Record_Number, Software_Name, First_Name, Price_Paid) VALUES (" & number & ", '" & software & "', 'Ann', " & price & ")")
    End Sub
End Class
