Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MivaLio.Form1
        End Sub
    End Class
End Namespace
