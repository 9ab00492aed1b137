Module Program

    ''' <summary>
    ''' Runs the default instance of Form1 as the main window, so that About and externalcommand,
    ''' which read Form1, read this one.
    ''' </summary>
    <STAThread()> _
    Sub Main()
        Application.Run(Form1)
    End Sub
End Module
