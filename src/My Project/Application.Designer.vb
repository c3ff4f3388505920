Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.KCAI_4.Form8
        End Sub
    End Class
End Namespace
