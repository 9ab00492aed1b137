<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.lbAbout = New System.Windows.Forms.Label
        Me.llBelmeVio = New System.Windows.Forms.LinkLabel
        Me.lbBeerWare = New System.Windows.Forms.Label
        Me.llDonation = New System.Windows.Forms.LinkLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.pbBeer = New System.Windows.Forms.PictureBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.btUpgradePlus = New System.Windows.Forms.Button
        Me.LbVisit = New System.Windows.Forms.Label
        Me.btUpgrade = New System.Windows.Forms.Button
        Me.btCloseAbout = New System.Windows.Forms.Button
        Me.llMicrosoftKB = New System.Windows.Forms.LinkLabel
        Me.lbRemoteAssistantHelperTitle = New System.Windows.Forms.Label
        Me.lbAuthor = New System.Windows.Forms.Label
        Me.lbVersionNumber = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lbDisclaimer = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.pbBeer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbAbout
        '
        Me.lbAbout.Location = New System.Drawing.Point(12, 48)
        Me.lbAbout.Name = "lbAbout"
        Me.lbAbout.Size = New System.Drawing.Size(532, 157)
        Me.lbAbout.TabIndex = 0
        Me.lbAbout.Text = "lbAbout"
        '
        'llBelmeVio
        '
        Me.llBelmeVio.Location = New System.Drawing.Point(264, 16)
        Me.llBelmeVio.Name = "llBelmeVio"
        Me.llBelmeVio.Size = New System.Drawing.Size(144, 16)
        Me.llBelmeVio.TabIndex = 1
        Me.llBelmeVio.TabStop = True
        Me.llBelmeVio.Text = "www.vendor.example"
        '
        'lbBeerWare
        '
        Me.lbBeerWare.Location = New System.Drawing.Point(0, 89)
        Me.lbBeerWare.Name = "lbBeerWare"
        Me.lbBeerWare.Size = New System.Drawing.Size(496, 62)
        Me.lbBeerWare.TabIndex = 2
        '
        'llDonation
        '
        Me.llDonation.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llDonation.Location = New System.Drawing.Point(128, 0)
        Me.llDonation.Name = "llDonation"
        Me.llDonation.Size = New System.Drawing.Size(224, 30)
        Me.llDonation.TabIndex = 3
        Me.llDonation.TabStop = True
        Me.llDonation.Text = "Donate to my Beer Fund"
        Me.llDonation.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Controls.Add(Me.pbBeer)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.llDonation)
        Me.Panel1.Controls.Add(Me.lbBeerWare)
        Me.Panel1.Location = New System.Drawing.Point(15, 304)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(529, 170)
        Me.Panel1.TabIndex = 4
        Me.Panel1.Visible = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(3, 10)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(523, 55)
        Me.LinkLabel2.TabIndex = 7
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Upgrade"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pbBeer
        '
        Me.pbBeer.Image = CType(resources.GetObject("pbBeer.Image"), System.Drawing.Image)
        Me.pbBeer.Location = New System.Drawing.Point(433, 21)
        Me.pbBeer.Name = "pbBeer"
        Me.pbBeer.Size = New System.Drawing.Size(96, 77)
        Me.pbBeer.TabIndex = 6
        Me.pbBeer.TabStop = False
        Me.pbBeer.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(176, 151)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(128, 16)
        Me.LinkLabel1.TabIndex = 5
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Donate to the project"
        '
        'btUpgradePlus
        '
        Me.btUpgradePlus.Location = New System.Drawing.Point(3, 6)
        Me.btUpgradePlus.Name = "btUpgradePlus"
        Me.btUpgradePlus.Size = New System.Drawing.Size(72, 32)
        Me.btUpgradePlus.TabIndex = 10
        Me.btUpgradePlus.Text = "Check For Updates"
        Me.btUpgradePlus.Visible = False
        '
        'LbVisit
        '
        Me.LbVisit.Location = New System.Drawing.Point(79, 16)
        Me.LbVisit.Name = "LbVisit"
        Me.LbVisit.Size = New System.Drawing.Size(192, 16)
        Me.LbVisit.TabIndex = 4
        Me.LbVisit.Text = "Visit product home for latest version: "
        '
        'btUpgrade
        '
        Me.btUpgrade.Location = New System.Drawing.Point(3, 6)
        Me.btUpgrade.Name = "btUpgrade"
        Me.btUpgrade.Size = New System.Drawing.Size(72, 32)
        Me.btUpgrade.TabIndex = 9
        Me.btUpgrade.Text = "Check For Updates"
        '
        'btCloseAbout
        '
        Me.btCloseAbout.Location = New System.Drawing.Point(464, 8)
        Me.btCloseAbout.Name = "btCloseAbout"
        Me.btCloseAbout.Size = New System.Drawing.Size(64, 24)
        Me.btCloseAbout.TabIndex = 5
        Me.btCloseAbout.Text = "Close"
        '
        'llMicrosoftKB
        '
        Me.llMicrosoftKB.Location = New System.Drawing.Point(339, 186)
        Me.llMicrosoftKB.Name = "llMicrosoftKB"
        Me.llMicrosoftKB.Size = New System.Drawing.Size(208, 16)
        Me.llMicrosoftKB.TabIndex = 6
        Me.llMicrosoftKB.TabStop = True
        Me.llMicrosoftKB.Text = "http://support.microsoft.com/kb/301527/"
        '
        'lbRemoteAssistantHelperTitle
        '
        Me.lbRemoteAssistantHelperTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRemoteAssistantHelperTitle.Location = New System.Drawing.Point(24, 0)
        Me.lbRemoteAssistantHelperTitle.Name = "lbRemoteAssistantHelperTitle"
        Me.lbRemoteAssistantHelperTitle.Size = New System.Drawing.Size(233, 24)
        Me.lbRemoteAssistantHelperTitle.TabIndex = 7
        Me.lbRemoteAssistantHelperTitle.Text = "Remote Assistance Helper"
        '
        'lbAuthor
        '
        Me.lbAuthor.Location = New System.Drawing.Point(24, 16)
        Me.lbAuthor.Name = "lbAuthor"
        Me.lbAuthor.Size = New System.Drawing.Size(168, 16)
        Me.lbAuthor.TabIndex = 8
        Me.lbAuthor.Text = "by Alex Sample"
        '
        'lbVersionNumber
        '
        Me.lbVersionNumber.AutoSize = True
        Me.lbVersionNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbVersionNumber.Location = New System.Drawing.Point(115, 16)
        Me.lbVersionNumber.Name = "lbVersionNumber"
        Me.lbVersionNumber.Size = New System.Drawing.Size(38, 16)
        Me.lbVersionNumber.TabIndex = 9
        Me.lbVersionNumber.Text = "V2.5"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lbDisclaimer)
        Me.Panel2.Controls.Add(Me.btUpgrade)
        Me.Panel2.Controls.Add(Me.btUpgradePlus)
        Me.Panel2.Controls.Add(Me.llBelmeVio)
        Me.Panel2.Controls.Add(Me.LbVisit)
        Me.Panel2.Location = New System.Drawing.Point(15, 205)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(529, 91)
        Me.Panel2.TabIndex = 10
        '
        'lbDisclaimer
        '
        Me.lbDisclaimer.Location = New System.Drawing.Point(0, 54)
        Me.lbDisclaimer.Name = "lbDisclaimer"
        Me.lbDisclaimer.Size = New System.Drawing.Size(526, 49)
        Me.lbDisclaimer.TabIndex = 11
        Me.lbDisclaimer.Text = "disclaimer"
        '
        'About
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(560, 486)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lbVersionNumber)
        Me.Controls.Add(Me.lbAuthor)
        Me.Controls.Add(Me.lbRemoteAssistantHelperTitle)
        Me.Controls.Add(Me.llMicrosoftKB)
        Me.Controls.Add(Me.btCloseAbout)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lbAbout)
        Me.Name = "About"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        Me.Panel1.ResumeLayout(False)
        CType(Me.pbBeer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lbAbout As System.Windows.Forms.Label
    Friend WithEvents llBelmeVio As System.Windows.Forms.LinkLabel
    Friend WithEvents llDonation As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbBeerWare As System.Windows.Forms.Label
    Friend WithEvents LbVisit As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents btCloseAbout As System.Windows.Forms.Button
    Friend WithEvents llMicrosoftKB As System.Windows.Forms.LinkLabel
    Friend WithEvents lbRemoteAssistantHelperTitle As System.Windows.Forms.Label
    Friend WithEvents lbAuthor As System.Windows.Forms.Label
    Friend WithEvents pbBeer As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents btUpgrade As System.Windows.Forms.Button
    Friend WithEvents lbVersionNumber As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lbDisclaimer As System.Windows.Forms.Label
    Friend WithEvents btUpgradePlus As System.Windows.Forms.Button
End Class
