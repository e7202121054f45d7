Namespace My

    'The project's own part of My.Application: the program starts with Form1 as its main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication19.Form1
        End Sub
    End Class
End Namespace
