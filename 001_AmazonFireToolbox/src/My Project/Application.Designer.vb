Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AmazonFireToolbox.MainMenu
        End Sub
    End Class
End Namespace
