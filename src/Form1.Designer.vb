<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.txtMachine_MGT = New System.Windows.Forms.TextBox
        Me.btSysteminfo = New System.Windows.Forms.Button
        Me.btAbout = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtMachine_MGT
        '
        Me.txtMachine_MGT.Location = New System.Drawing.Point(12, 12)
        Me.txtMachine_MGT.Name = "txtMachine_MGT"
        Me.txtMachine_MGT.Size = New System.Drawing.Size(220, 20)
        Me.txtMachine_MGT.TabIndex = 0
        '
        'btSysteminfo
        '
        Me.btSysteminfo.Location = New System.Drawing.Point(12, 42)
        Me.btSysteminfo.Name = "btSysteminfo"
        Me.btSysteminfo.Size = New System.Drawing.Size(105, 27)
        Me.btSysteminfo.TabIndex = 1
        Me.btSysteminfo.Text = "System Info"
        Me.btSysteminfo.UseVisualStyleBackColor = True
        '
        'btAbout
        '
        Me.btAbout.Location = New System.Drawing.Point(127, 42)
        Me.btAbout.Name = "btAbout"
        Me.btAbout.Size = New System.Drawing.Size(105, 27)
        Me.btAbout.TabIndex = 2
        Me.btAbout.Text = "About"
        Me.btAbout.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(244, 81)
        Me.Controls.Add(Me.btAbout)
        Me.Controls.Add(Me.btSysteminfo)
        Me.Controls.Add(Me.txtMachine_MGT)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Remote Assistance Helper"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMachine_MGT As System.Windows.Forms.TextBox
    Friend WithEvents btSysteminfo As System.Windows.Forms.Button
    Friend WithEvents btAbout As System.Windows.Forms.Button

End Class
