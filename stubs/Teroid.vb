' Stand-in for Teroid's DataGridView print and export components, which no package registry serves.
' They hold the properties that the form's designer sets; nothing in the program prints or exports.
Namespace Teroid.DataGridViewPrintControl

Public Class DataGridViewPrintControl
    Inherits System.ComponentModel.Component

    Public Property DataGridView As DataGridView
End Class

End Namespace

Namespace Teroid.DataGridViewExportControl

Public Class DataGridViewExportControl
    Inherits System.ComponentModel.Component

    Public Property DataGridView As DataGridView
    Public Property ExportDifferentFormatPerSheet As Boolean
    Public Property ExportEventRowsAutomatically As Boolean
    Public Property ExportOddRowsAutomatically As Boolean
End Class

End Namespace
