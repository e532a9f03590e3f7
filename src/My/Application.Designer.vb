Namespace My

    Partial Friend Class MyApplication

        'Opens Form1 as the program's main form.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ValidarComRegex.Form1
        End Sub
    End Class
End Namespace
