Namespace My

    Partial Friend Class MyApplication

        ' The language picker is the main form; its Load goes on to Startmaske when a language is stored.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.IGASESforWindows.First_start
        End Sub
    End Class
End Namespace
