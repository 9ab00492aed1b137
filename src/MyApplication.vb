Namespace My

    Partial Friend Class MyApplication

        ' The default instance is the main window, so About and externalcommand read this one.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RA.Form1
        End Sub
    End Class
End Namespace
