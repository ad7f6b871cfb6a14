<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Credits
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Credits))
        Me.lblTitle = New System.Windows.Forms.Label
        Me.pnlCredits = New System.Windows.Forms.Panel
        Me.linkWebsite = New System.Windows.Forms.LinkLabel
        Me.imgLogo = New System.Windows.Forms.PictureBox
        Me.lblCredits = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblRegistered = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.pnlCredits.SuspendLayout()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblTitle.Location = New System.Drawing.Point(48, 7)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(211, 23)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "PRITELIN SOFTWARE"
        '
        'pnlCredits
        '
        Me.pnlCredits.BackColor = System.Drawing.Color.White
        Me.pnlCredits.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCredits.Controls.Add(Me.linkWebsite)
        Me.pnlCredits.Controls.Add(Me.imgLogo)
        Me.pnlCredits.Controls.Add(Me.lblTitle)
        Me.pnlCredits.Location = New System.Drawing.Point(12, 12)
        Me.pnlCredits.Name = "pnlCredits"
        Me.pnlCredits.Size = New System.Drawing.Size(390, 57)
        Me.pnlCredits.TabIndex = 1
        '
        'linkWebsite
        '
        Me.linkWebsite.AutoSize = True
        Me.linkWebsite.ForeColor = System.Drawing.Color.Gray
        Me.linkWebsite.LinkColor = System.Drawing.Color.Silver
        Me.linkWebsite.Location = New System.Drawing.Point(49, 30)
        Me.linkWebsite.Name = "linkWebsite"
        Me.linkWebsite.Size = New System.Drawing.Size(134, 13)
        Me.linkWebsite.TabIndex = 2
        Me.linkWebsite.TabStop = True
        Me.linkWebsite.Text = "www.pritelinsoftware.com"
        '
        'imgLogo
        '
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(9, 7)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(33, 42)
        Me.imgLogo.TabIndex = 3
        Me.imgLogo.TabStop = False
        '
        'lblCredits
        '
        Me.lblCredits.Location = New System.Drawing.Point(12, 105)
        Me.lblCredits.Name = "lblCredits"
        Me.lblCredits.Size = New System.Drawing.Size(390, 31)
        Me.lblCredits.TabIndex = 2
        Me.lblCredits.Text = "Password Form Builder was launched in 2008 by Pritelin Software. For any inquiry, " & _
            "please visit our website at www.pritelinsoftware.com"
        '
        'lblVersion
        '
        Me.lblVersion.Location = New System.Drawing.Point(12, 81)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(377, 16)
        Me.lblVersion.TabIndex = 2
        Me.lblVersion.Text = "Version 1.0"
        '
        'lblRegistered
        '
        Me.lblRegistered.Location = New System.Drawing.Point(9, 148)
        Me.lblRegistered.Name = "lblRegistered"
        Me.lblRegistered.Size = New System.Drawing.Size(377, 40)
        Me.lblRegistered.TabIndex = 2
        Me.lblRegistered.Text = "###"
        Me.lblRegistered.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(327, 191)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 28)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Credits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 231)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblRegistered)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblCredits)
        Me.Controls.Add(Me.pnlCredits)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Credits"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        Me.pnlCredits.ResumeLayout(False)
        Me.pnlCredits.PerformLayout()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents pnlCredits As System.Windows.Forms.Panel
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents linkWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents lblCredits As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblRegistered As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
