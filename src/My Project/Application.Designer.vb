Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SillyClocks.FormFreeware
        End Sub
    End Class
End Namespace
