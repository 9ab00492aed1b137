''' <summary>
''' Main window of the free edition: loading it first shows the dlgNotPlus reminder modally, About
''' opens modally, and System Info runs the systeminfo command against the typed machine name and
''' shows the captured output in a new externalcommand window titled with that machine. timerightnow
''' yields a timestamp fit for file names, and any error in System Info is shown in a message box
''' tagged Systeminfo.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' The current date and time without ':' or '/', so that it can go into a file name.
    ''' </summary>
    Public Function timerightnow() As String
        Return Now.ToString("yyyy-MM-dd_HH-mm-ss")
    End Function

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The free edition shows its reminder at startup.
        dlgNotPlus.ShowDialog()
    End Sub

    Private Sub btAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAbout.Click
        About.ShowDialog()
    End Sub

    Private Sub btSysteminfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSysteminfo.Click
        Dim p As New Process
        Dim frmSysteminfo As New externalcommand

        Try
            p.StartInfo.FileName = "systeminfo"
            p.StartInfo.Arguments = "/s " & txtMachine_MGT.Text
            p.StartInfo.UseShellExecute = False
            p.StartInfo.RedirectStandardOutput = True
            p.StartInfo.CreateNoWindow = True
            p.Start()
            ' Reading all output before WaitForExit keeps the child from blocking on a full output
            ' pipe.
            frmSysteminfo.txtSysteminfo.Text = p.StandardOutput.ReadToEnd()
            p.WaitForExit()

            frmSysteminfo.Text = "systeminfo " & txtMachine_MGT.Text
            frmSysteminfo.Show()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & "Systeminfo")
        End Try
    End Sub
End Class
