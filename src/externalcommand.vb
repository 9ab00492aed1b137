Public Class externalcommand

    Private Sub btSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSave.Click
        Dim r As DialogResult
        Dim defaultname As String
        Dim MyWriter As System.IO.StreamWriter
        Dim title As String

        ' The form's Text needs a space, and the word before it starts the file name ("ipconfig
        ' PC01" gives "ipconfig"). Without a space, Substring throws.
        title = Me.Text.Substring(0, Me.Text.IndexOf(" "))
        defaultname = title & "_" & RA.Form1.txtMachine_MGT.Text & "_" & RA.Form1.timerightnow & ".txt"
        Me.SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Me.SaveFileDialog1.FileName = defaultname

        r = SaveFileDialog1.ShowDialog 'show the dialog
        If r = DialogResult.OK Then ' check if user press ok
            Try
                defaultname = SaveFileDialog1.FileName ' get the file name from user
                ' This writer replaces any file of that name.
                MyWriter = New System.IO.StreamWriter(defaultname) ' create the file writer
                MyWriter.WriteLine(txtSysteminfo.Text)    ' send the string to the file
                MyWriter.Close()


            Catch ex As Exception
                MsgBox(ex.Message & vbCrLf & "SaveSystemInfo")
            End Try
        End If
    End Sub

    Private Sub btClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClose.Click

        Me.Close()

    End Sub
End Class
