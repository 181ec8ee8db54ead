Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Reloj1.Form1
        End Sub
    End Class
End Namespace
