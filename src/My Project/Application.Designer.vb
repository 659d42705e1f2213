Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Witcher3Tweaks.MainForm
        End Sub
    End Class
End Namespace
