Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Verita.MainForm
        End Sub
    End Class
End Namespace
