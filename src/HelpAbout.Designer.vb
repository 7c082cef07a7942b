<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpAbout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HelpAbout))
        Me.PnlEvntBack = New System.Windows.Forms.Panel()
        Me.lblEvntBack = New System.Windows.Forms.Label()
        Me.PnlLeft = New System.Windows.Forms.Panel()
        Me.PnlRgt = New System.Windows.Forms.Panel()
        Me.PnlTop = New System.Windows.Forms.Panel()
        Me.PnlBot = New System.Windows.Forms.Panel()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.lblBar = New System.Windows.Forms.Label()
        Me.lblProdName = New System.Windows.Forms.Label()
        Me.lblProdNote = New System.Windows.Forms.Label()
        Me.lblProdWrtr = New System.Windows.Forms.Label()
        Me.lnkProdLink = New System.Windows.Forms.LinkLabel()
        Me.PnlLogo = New System.Windows.Forms.Panel()
        Me.PnlEvntBack.SuspendLayout()
        Me.PnlBot.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlEvntBack
        '
        Me.PnlEvntBack.BackgroundImage = CType(resources.GetObject("PnlEvntBack.BackgroundImage"), System.Drawing.Image)
        Me.PnlEvntBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlEvntBack.Controls.Add(Me.lblEvntBack)
        Me.PnlEvntBack.Location = New System.Drawing.Point(351, 15)
        Me.PnlEvntBack.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlEvntBack.Name = "PnlEvntBack"
        Me.PnlEvntBack.Size = New System.Drawing.Size(40, 20)
        Me.PnlEvntBack.TabIndex = 49
        '
        'lblEvntBack
        '
        Me.lblEvntBack.BackColor = System.Drawing.Color.Transparent
        Me.lblEvntBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEvntBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEvntBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblEvntBack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblEvntBack.Location = New System.Drawing.Point(0, 0)
        Me.lblEvntBack.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEvntBack.Name = "lblEvntBack"
        Me.lblEvntBack.Size = New System.Drawing.Size(40, 20)
        Me.lblEvntBack.TabIndex = 45
        Me.lblEvntBack.Text = " "
        Me.lblEvntBack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlLeft
        '
        Me.PnlLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.PnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlLeft.Location = New System.Drawing.Point(0, 0)
        Me.PnlLeft.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlLeft.Name = "PnlLeft"
        Me.PnlLeft.Size = New System.Drawing.Size(1, 300)
        Me.PnlLeft.TabIndex = 50
        '
        'PnlRgt
        '
        Me.PnlRgt.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.PnlRgt.Dock = System.Windows.Forms.DockStyle.Right
        Me.PnlRgt.Location = New System.Drawing.Point(399, 0)
        Me.PnlRgt.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlRgt.Name = "PnlRgt"
        Me.PnlRgt.Size = New System.Drawing.Size(1, 300)
        Me.PnlRgt.TabIndex = 51
        '
        'PnlTop
        '
        Me.PnlTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.PnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlTop.Location = New System.Drawing.Point(1, 0)
        Me.PnlTop.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlTop.Name = "PnlTop"
        Me.PnlTop.Size = New System.Drawing.Size(398, 5)
        Me.PnlTop.TabIndex = 52
        '
        'PnlBot
        '
        Me.PnlBot.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.PnlBot.Controls.Add(Me.lblNote)
        Me.PnlBot.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlBot.Location = New System.Drawing.Point(1, 195)
        Me.PnlBot.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlBot.Name = "PnlBot"
        Me.PnlBot.Size = New System.Drawing.Size(398, 105)
        Me.PnlBot.TabIndex = 53
        '
        'lblNote
        '
        Me.lblNote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblNote.Location = New System.Drawing.Point(0, 0)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Padding = New System.Windows.Forms.Padding(10)
        Me.lblNote.Size = New System.Drawing.Size(398, 105)
        Me.lblNote.TabIndex = 0
        Me.lblNote.Text = "#"
        '
        'lblBar
        '
        Me.lblBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.lblBar.Location = New System.Drawing.Point(91, 45)
        Me.lblBar.Name = "lblBar"
        Me.lblBar.Size = New System.Drawing.Size(300, 1)
        Me.lblBar.TabIndex = 54
        '
        'lblProdName
        '
        Me.lblProdName.AutoSize = True
        Me.lblProdName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.lblProdName.Location = New System.Drawing.Point(91, 27)
        Me.lblProdName.Name = "lblProdName"
        Me.lblProdName.Size = New System.Drawing.Size(14, 13)
        Me.lblProdName.TabIndex = 55
        Me.lblProdName.Text = "#"
        '
        'lblProdNote
        '
        Me.lblProdNote.AutoSize = True
        Me.lblProdNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.lblProdNote.Location = New System.Drawing.Point(91, 63)
        Me.lblProdNote.Name = "lblProdNote"
        Me.lblProdNote.Size = New System.Drawing.Size(14, 13)
        Me.lblProdNote.TabIndex = 56
        Me.lblProdNote.Text = "#"
        '
        'lblProdWrtr
        '
        Me.lblProdWrtr.AutoSize = True
        Me.lblProdWrtr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.lblProdWrtr.Location = New System.Drawing.Point(91, 114)
        Me.lblProdWrtr.Name = "lblProdWrtr"
        Me.lblProdWrtr.Size = New System.Drawing.Size(14, 13)
        Me.lblProdWrtr.TabIndex = 57
        Me.lblProdWrtr.Text = "#"
        '
        'lnkProdLink
        '
        Me.lnkProdLink.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.lnkProdLink.AutoSize = True
        Me.lnkProdLink.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.lnkProdLink.LinkColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.lnkProdLink.Location = New System.Drawing.Point(91, 169)
        Me.lnkProdLink.Name = "lnkProdLink"
        Me.lnkProdLink.Size = New System.Drawing.Size(79, 13)
        Me.lnkProdLink.TabIndex = 58
        Me.lnkProdLink.TabStop = True
        Me.lnkProdLink.Text = "http://samplesoft.example"
        Me.lnkProdLink.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        '
        'PnlLogo
        '
        Me.PnlLogo.BackgroundImage = CType(resources.GetObject("PnlLogo.BackgroundImage"), System.Drawing.Image)
        Me.PnlLogo.Location = New System.Drawing.Point(15, 21)
        Me.PnlLogo.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlLogo.Name = "PnlLogo"
        Me.PnlLogo.Size = New System.Drawing.Size(64, 64)
        Me.PnlLogo.TabIndex = 59
        '
        'HelpAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Controls.Add(Me.PnlLogo)
        Me.Controls.Add(Me.lnkProdLink)
        Me.Controls.Add(Me.lblProdWrtr)
        Me.Controls.Add(Me.lblProdNote)
        Me.Controls.Add(Me.lblProdName)
        Me.Controls.Add(Me.lblBar)
        Me.Controls.Add(Me.PnlBot)
        Me.Controls.Add(Me.PnlTop)
        Me.Controls.Add(Me.PnlRgt)
        Me.Controls.Add(Me.PnlLeft)
        Me.Controls.Add(Me.PnlEvntBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "HelpAbout"
        Me.ShowInTaskbar = False
        Me.Text = "HelpAbout"
        Me.PnlEvntBack.ResumeLayout(False)
        Me.PnlBot.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PnlEvntBack As System.Windows.Forms.Panel
    Friend WithEvents lblEvntBack As System.Windows.Forms.Label
    Friend WithEvents PnlLeft As System.Windows.Forms.Panel
    Friend WithEvents PnlRgt As System.Windows.Forms.Panel
    Friend WithEvents PnlTop As System.Windows.Forms.Panel
    Friend WithEvents PnlBot As System.Windows.Forms.Panel
    Friend WithEvents lblBar As System.Windows.Forms.Label
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents lblProdName As System.Windows.Forms.Label
    Friend WithEvents lblProdNote As System.Windows.Forms.Label
    Friend WithEvents lblProdWrtr As System.Windows.Forms.Label
    Friend WithEvents lnkProdLink As System.Windows.Forms.LinkLabel
    Friend WithEvents PnlLogo As System.Windows.Forms.Panel
End Class
