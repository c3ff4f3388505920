''' <summary>
''' Once loaded, waits 2500 milliseconds on a timer, then stops the timer, hides itself and shows
''' Form1.
''' </summary>
Public Class Form8
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Show()
        Timer1.Stop()
        Me.Hide()
        Form1.Show()
    End Sub

    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Interval = 2500
        Timer1.Start()
    End Sub
End Class
