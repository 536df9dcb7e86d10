Namespace App
Module Program
    Sub Main()
        ' Runs the message loop until the records form closes.
        Application.Run(New Data.SoftwareRecordsForm())
    End Sub
End Module
End Namespace
