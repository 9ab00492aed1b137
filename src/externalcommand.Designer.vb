<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class externalcommand
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.btSave = New System.Windows.Forms.Button
        Me.txtSysteminfo = New System.Windows.Forms.TextBox
        Me.btClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btSave
        '
        Me.btSave.Location = New System.Drawing.Point(3, 411)
        Me.btSave.Name = "btSave"
        Me.btSave.Size = New System.Drawing.Size(66, 31)
        Me.btSave.TabIndex = 1
        Me.btSave.Text = "Save"
        Me.btSave.UseVisualStyleBackColor = True
        '
        'txtSysteminfo
        '
        Me.txtSysteminfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSysteminfo.Location = New System.Drawing.Point(3, 12)
        Me.txtSysteminfo.Multiline = True
        Me.txtSysteminfo.Name = "txtSysteminfo"
        Me.txtSysteminfo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSysteminfo.Size = New System.Drawing.Size(491, 393)
        Me.txtSysteminfo.TabIndex = 2
        '
        'btClose
        '
        Me.btClose.Location = New System.Drawing.Point(75, 411)
        Me.btClose.Name = "btClose"
        Me.btClose.Size = New System.Drawing.Size(66, 31)
        Me.btClose.TabIndex = 3
        Me.btClose.Text = "Close"
        Me.btClose.UseVisualStyleBackColor = True
        '
        'frmSysteminfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 451)
        Me.Controls.Add(Me.btClose)
        Me.Controls.Add(Me.txtSysteminfo)
        Me.Controls.Add(Me.btSave)
        Me.MaximumSize = New System.Drawing.Size(500, 485)
        Me.MinimumSize = New System.Drawing.Size(500, 485)
        Me.Name = "frmSysteminfo"
        Me.ShowIcon = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btSave As System.Windows.Forms.Button
    Friend WithEvents txtSysteminfo As System.Windows.Forms.TextBox
    Friend WithEvents btClose As System.Windows.Forms.Button
End Class
