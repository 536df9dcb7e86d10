' Answers the message box that a step opens over the main window with the button of the given text: the
' box runs its own modal loop, in which this timer still ticks. Returns whether a box was answered.
Public Class Prompt
    Public Shared Function Answer(ByVal main As Form, ByVal button As String, ByVal [step] As Action) As Boolean
        Dim answered As Boolean = False
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot main)
                                       If box Is Nothing Then Return
                                       timer.Stop()
                                       answered = True
                                       box.Controls.OfType(Of Button)().Single(Function(b) b.Text = button).PerformClick()
                                   End Sub
            timer.Start()
            [step]()
        End Using
        Return answered
    End Function
End Class
