<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EventMgt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EventMgt))
        Me.PnlEvntSave = New System.Windows.Forms.Panel()
        Me.lblEvntSave = New System.Windows.Forms.Label()
        Me.PnlEvntBack = New System.Windows.Forms.Panel()
        Me.lblEvntBack = New System.Windows.Forms.Label()
        Me.PnlEvnt = New System.Windows.Forms.Panel()
        Me.TxtTypeVal = New System.Windows.Forms.TextBox()
        Me.lblBarEvnt = New System.Windows.Forms.Label()
        Me.DdlTypeArg = New System.Windows.Forms.ComboBox()
        Me.DdlType1st = New System.Windows.Forms.ComboBox()
        Me.DtpTime = New System.Windows.Forms.DateTimePicker()
        Me.TxtName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PnlEvntSave.SuspendLayout()
        Me.PnlEvntBack.SuspendLayout()
        Me.PnlEvnt.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlEvntSave
        '
        Me.PnlEvntSave.BackgroundImage = CType(resources.GetObject("PnlEvntSave.BackgroundImage"), System.Drawing.Image)
        Me.PnlEvntSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlEvntSave.Controls.Add(Me.lblEvntSave)
        Me.PnlEvntSave.Location = New System.Drawing.Point(22, 152)
        Me.PnlEvntSave.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlEvntSave.Name = "PnlEvntSave"
        Me.PnlEvntSave.Size = New System.Drawing.Size(40, 20)
        Me.PnlEvntSave.TabIndex = 47
        '
        'lblEvntSave
        '
        Me.lblEvntSave.BackColor = System.Drawing.Color.Transparent
        Me.lblEvntSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEvntSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEvntSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblEvntSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblEvntSave.Location = New System.Drawing.Point(0, 0)
        Me.lblEvntSave.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEvntSave.Name = "lblEvntSave"
        Me.lblEvntSave.Size = New System.Drawing.Size(40, 20)
        Me.lblEvntSave.TabIndex = 45
        Me.lblEvntSave.Text = " "
        Me.lblEvntSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlEvntBack
        '
        Me.PnlEvntBack.BackgroundImage = CType(resources.GetObject("PnlEvntBack.BackgroundImage"), System.Drawing.Image)
        Me.PnlEvntBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlEvntBack.Controls.Add(Me.lblEvntBack)
        Me.PnlEvntBack.Location = New System.Drawing.Point(66, 152)
        Me.PnlEvntBack.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlEvntBack.Name = "PnlEvntBack"
        Me.PnlEvntBack.Size = New System.Drawing.Size(40, 20)
        Me.PnlEvntBack.TabIndex = 48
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
        'PnlEvnt
        '
        Me.PnlEvnt.BackColor = System.Drawing.Color.White
        Me.PnlEvnt.Controls.Add(Me.TxtTypeVal)
        Me.PnlEvnt.Controls.Add(Me.lblBarEvnt)
        Me.PnlEvnt.Controls.Add(Me.DdlTypeArg)
        Me.PnlEvnt.Controls.Add(Me.DdlType1st)
        Me.PnlEvnt.Controls.Add(Me.DtpTime)
        Me.PnlEvnt.Controls.Add(Me.TxtName)
        Me.PnlEvnt.Controls.Add(Me.Label3)
        Me.PnlEvnt.Controls.Add(Me.Label2)
        Me.PnlEvnt.Controls.Add(Me.Label1)
        Me.PnlEvnt.Controls.Add(Me.PnlEvntBack)
        Me.PnlEvnt.Controls.Add(Me.PnlEvntSave)
        Me.PnlEvnt.Location = New System.Drawing.Point(1, 65)
        Me.PnlEvnt.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlEvnt.Name = "PnlEvnt"
        Me.PnlEvnt.Size = New System.Drawing.Size(398, 200)
        Me.PnlEvnt.TabIndex = 0
        '
        'TxtTypeVal
        '
        Me.TxtTypeVal.Location = New System.Drawing.Point(108, 111)
        Me.TxtTypeVal.Margin = New System.Windows.Forms.Padding(0)
        Me.TxtTypeVal.MaxLength = 2
        Me.TxtTypeVal.Name = "TxtTypeVal"
        Me.TxtTypeVal.Size = New System.Drawing.Size(64, 20)
        Me.TxtTypeVal.TabIndex = 3
        '
        'lblBarEvnt
        '
        Me.lblBarEvnt.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.lblBarEvnt.Location = New System.Drawing.Point(19, 142)
        Me.lblBarEvnt.Name = "lblBarEvnt"
        Me.lblBarEvnt.Size = New System.Drawing.Size(266, 1)
        Me.lblBarEvnt.TabIndex = 58
        '
        'DdlTypeArg
        '
        Me.DdlTypeArg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DdlTypeArg.FormattingEnabled = True
        Me.DdlTypeArg.Location = New System.Drawing.Point(177, 111)
        Me.DdlTypeArg.Margin = New System.Windows.Forms.Padding(0)
        Me.DdlTypeArg.Name = "DdlTypeArg"
        Me.DdlTypeArg.Size = New System.Drawing.Size(98, 21)
        Me.DdlTypeArg.TabIndex = 4
        '
        'DdlType1st
        '
        Me.DdlType1st.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DdlType1st.FormattingEnabled = True
        Me.DdlType1st.Location = New System.Drawing.Point(108, 80)
        Me.DdlType1st.Margin = New System.Windows.Forms.Padding(0)
        Me.DdlType1st.Name = "DdlType1st"
        Me.DdlType1st.Size = New System.Drawing.Size(167, 21)
        Me.DdlType1st.TabIndex = 2
        '
        'DtpTime
        '
        Me.DtpTime.CustomFormat = "dd-MM-yyyy HH:mm"
        Me.DtpTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpTime.Location = New System.Drawing.Point(108, 50)
        Me.DtpTime.Margin = New System.Windows.Forms.Padding(0)
        Me.DtpTime.Name = "DtpTime"
        Me.DtpTime.Size = New System.Drawing.Size(167, 20)
        Me.DtpTime.TabIndex = 1
        '
        'TxtName
        '
        Me.TxtName.Location = New System.Drawing.Point(108, 20)
        Me.TxtName.Margin = New System.Windows.Forms.Padding(0)
        Me.TxtName.MaxLength = 32
        Me.TxtName.Name = "TxtName"
        Me.TxtName.Size = New System.Drawing.Size(167, 20)
        Me.TxtName.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(19, 80)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Event Type"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(19, 50)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Event Time"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(19, 20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Event Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EventMgt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.ControlBox = False
        Me.Controls.Add(Me.PnlEvnt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EventMgt"
        Me.Opacity = 0.95R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "EventMgt"
        Me.TransparencyKey = System.Drawing.Color.Maroon
        Me.PnlEvntSave.ResumeLayout(False)
        Me.PnlEvntBack.ResumeLayout(False)
        Me.PnlEvnt.ResumeLayout(False)
        Me.PnlEvnt.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlEvntSave As System.Windows.Forms.Panel
    Friend WithEvents lblEvntSave As System.Windows.Forms.Label
    Friend WithEvents PnlEvntBack As System.Windows.Forms.Panel
    Friend WithEvents lblEvntBack As System.Windows.Forms.Label
    Friend WithEvents PnlEvnt As System.Windows.Forms.Panel
    Friend WithEvents TxtName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DtpTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents DdlType1st As System.Windows.Forms.ComboBox
    Friend WithEvents DdlTypeArg As System.Windows.Forms.ComboBox
    Friend WithEvents lblBarEvnt As System.Windows.Forms.Label
    Friend WithEvents TxtTypeVal As System.Windows.Forms.TextBox
End Class
