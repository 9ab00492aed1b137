''' <summary>
''' Shows an About dialog whose layout depends on which edition the main form's title names, fills
''' its labels with fixed descriptive and disclaimer text, and opens web pages when its links and
''' buttons are clicked. All visible text is set in the Load handler rather than at design time, so
''' the labels only read correctly once Load has run. The title copied from the main form is the
''' single piece of state that drives every layout choice. Each link and button handler passes a
''' fixed address to Process.Start, which hands it to the shell to open in the default browser.
''' </summary>
Public Class About


    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        LinkLabel2.Text = "Click here to upgrade to Remote Assistance Helper Plus." & vbCrLf & "Remove 25 machine limit." & vbCrLf & "No more NAG screen at startup."
        ' Every branch below reads this label, so changing the main form's caption changes which
        ' layout the dialog shows.
        lbRemoteAssistantHelperTitle.Text = Form1.Text




        ' These are exact, case-sensitive comparisons except the last, which is a prefix test. A
        ' title that matches none of the three leaves the panels, buttons and size as the designer
        ' set them.
        If lbRemoteAssistantHelperTitle.Text = "Remote Assistance Helper" Then
            Panel1.Visible = True
            Panel2.Visible = True
            btUpgradePlus.Visible = False
            btUpgrade.Visible = True


        ElseIf lbRemoteAssistantHelperTitle.Text = "Remote Assistance Helper Plus" Then

            Panel1.Visible = False
            btUpgradePlus.Visible = True
            btUpgrade.Visible = False
            LinkLabel2.Visible = False

            ' The dialog is shrunk to 350 pixels high because Panel1 is hidden and its space is no
            ' longer needed.
            Me.Size = New Size(568, 350)

        ElseIf lbRemoteAssistantHelperTitle.Text.StartsWith("Remote Access") Then
            Panel1.Visible = False
            Panel2.Visible = False

            ' Both panels are hidden here, so the dialog shrinks further, to 240 pixels high.
            Me.Size = New Size(568, 240)

        End If

        lbDisclaimer.Text = "Disclaimer: This product is not warrantied.  Use at your own risk.  I take no responsibility if it adversely affects your machine.  There is no SPYWARE in this product.  This product may not be modified or redistributed without prior consent."
        lbBeerWare.Text = "This product is limited to displaying the first 25 machines in you domain/workgroup.  If you support more machines or are using it commercially, please upgrade to the Plus version.  If you don't need the Plus version but want to support further development of the project, please donate to the" & vbCrLf & "project.  Any amount is appreciated.  CHEERS!"
        ' The copied title is embedded in the description so the edition name appears in the text.
        ' This assignment must come before the next line, which appends to the label rather than
        ' replacing its text.
        lbAbout.Text = "Windows XP includes 2 very useful remote assistance tools, Remote Assistance and Remote Desktop.  In a large environment, however, it can be very tedious to manually type the name each time you want to control another PC." & vbCrLf & vbCrLf & lbRemoteAssistantHelperTitle.Text & " eliminates the need to remember each machine name by providing a real-time list of what machines are active on your domain or workgroup.  Simply highlight the machine you want to control and choose either Remote Desktop or Remote Assistant." & vbCrLf & vbCrLf

        lbAbout.Text = lbAbout.Text & "System Requirements: Windows XP Pro and Dotnet 2.0 Framework " & vbCrLf & vbCrLf & "Note: To use Remote Assistance, the remote machine must be configured to accept Unsolicited Remote Assistance offers.  See the following Microsoft article for help."
    End Sub

    Private Sub btCloseAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCloseAbout.Click
        Me.Close()
    End Sub


    Private Sub llMicrosoftKB_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llMicrosoftKB.LinkClicked
        Process.Start("http://support.microsoft.com/kb/301527/")
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the same payment address as the donation link below, so both controls lead to the
        ' same request.
        Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=owner%40vendor%2eexample&page_style=RAH&item_name=Remote%20Assistance%20Helper&no_shipping=1&return=http%3a%2f%2fvendor%2eexample%2frahthanks%2ehtml&cn=Send%20Feedback&tax=0&currency_code=USD&charset=UTF%2d8&charset=UTF%2d8")
    End Sub


    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("http://www.vendor.example/rahplus-purchase.html")
    End Sub

    Private Sub llBelmeVio_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llBelmeVio.LinkClicked
        Process.Start("http://vendor.example")
    End Sub

    Private Sub llDonation_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llDonation.LinkClicked
        Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=owner%40vendor%2eexample&page_style=RAH&item_name=Remote%20Assistance%20Helper&no_shipping=1&return=http%3a%2f%2fvendor%2eexample%2frahthanks%2ehtml&cn=Send%20Feedback&tax=0&currency_code=USD&charset=UTF%2d8&charset=UTF%2d8")
    End Sub

    Private Sub btUpgrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUpgrade.Click
        ' This button is made visible only when the title exactly matches the base edition title.
        Process.Start("http://www.vendor.example/rahrelease.html")

    End Sub


    Private Sub btUpgradePlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUpgradePlus.Click
        ' This button is made visible only when the title exactly matches the Plus edition title.
        Process.Start("http://www.vendor.example/rahplus-latestrelease.html")

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub


    Private Sub LbVisit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LbVisit.Click

    End Sub
End Class
