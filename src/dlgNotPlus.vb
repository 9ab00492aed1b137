''' <summary>
''' Modal dialog that returns OK to its caller when its OK button is pressed, and opens one of three
''' web pages in the default browser from its link labels.
''' </summary>
Public Class dlgNotPlus

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting the result before Close lets a caller of ShowDialog read OK once the form
        ' closes.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start hands the URL to the shell, which opens it in the default browser; the
        ' other two links work the same way.
        Process.Start("http://www.belmevio.example/rahplus.html")
    End Sub

    Private Sub llDonation_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llDonation.LinkClicked
        Process.Start("http://www.belmevio.example/products.html")
    End Sub

    Private Sub llBelmeVio_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llBelmeVio.LinkClicked
        Process.Start("http://www.belmevio.example/")
    End Sub
End Class
