''' <summary>
''' Closing this window ends the whole application, including any other open forms.
''' </summary>
Public Class Form1
    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Application.Exit()
    End Sub
End Class
