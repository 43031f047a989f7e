Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Web_Browser.AboutBox1
        End Sub
    End Class
End Namespace
