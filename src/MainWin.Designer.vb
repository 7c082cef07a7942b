<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainWin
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainWin))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PnlBox = New System.Windows.Forms.Panel()
        Me.lblRegw = New System.Windows.Forms.Label()
        Me.PnlAlrtFrm = New System.Windows.Forms.Panel()
        Me.PnlAlrtDelOld = New System.Windows.Forms.Panel()
        Me.lblAlrtDelOld = New System.Windows.Forms.Label()
        Me.PnlAlrtDelAll = New System.Windows.Forms.Panel()
        Me.lblAlrtDelAll = New System.Windows.Forms.Label()
        Me.lblBarAlrt = New System.Windows.Forms.Label()
        Me.DgvAlrtList = New System.Windows.Forms.DataGridView()
        Me.lblExit = New System.Windows.Forms.Label()
        Me.lblHelp = New System.Windows.Forms.Label()
        Me.lblDock = New System.Windows.Forms.Label()
        Me.PnlCaleFrm = New System.Windows.Forms.Panel()
        Me.PnlCaleNav = New System.Windows.Forms.Panel()
        Me.YrNxt = New System.Windows.Forms.Label()
        Me.YrPrv = New System.Windows.Forms.Label()
        Me.Mth12 = New System.Windows.Forms.Label()
        Me.Mth06 = New System.Windows.Forms.Label()
        Me.Mth11 = New System.Windows.Forms.Label()
        Me.Mth05 = New System.Windows.Forms.Label()
        Me.Mth10 = New System.Windows.Forms.Label()
        Me.Mth04 = New System.Windows.Forms.Label()
        Me.Mth09 = New System.Windows.Forms.Label()
        Me.Mth03 = New System.Windows.Forms.Label()
        Me.Mth08 = New System.Windows.Forms.Label()
        Me.Mth02 = New System.Windows.Forms.Label()
        Me.Mth07 = New System.Windows.Forms.Label()
        Me.Mth01 = New System.Windows.Forms.Label()
        Me.PnlCaleMth = New System.Windows.Forms.Panel()
        Me.Day67 = New System.Windows.Forms.Label()
        Me.Day66 = New System.Windows.Forms.Label()
        Me.Day65 = New System.Windows.Forms.Label()
        Me.Day64 = New System.Windows.Forms.Label()
        Me.Day63 = New System.Windows.Forms.Label()
        Me.Day62 = New System.Windows.Forms.Label()
        Me.Day61 = New System.Windows.Forms.Label()
        Me.Day57 = New System.Windows.Forms.Label()
        Me.Day56 = New System.Windows.Forms.Label()
        Me.Day55 = New System.Windows.Forms.Label()
        Me.Day54 = New System.Windows.Forms.Label()
        Me.Day53 = New System.Windows.Forms.Label()
        Me.Day52 = New System.Windows.Forms.Label()
        Me.Day51 = New System.Windows.Forms.Label()
        Me.Day47 = New System.Windows.Forms.Label()
        Me.Day46 = New System.Windows.Forms.Label()
        Me.Day45 = New System.Windows.Forms.Label()
        Me.Day44 = New System.Windows.Forms.Label()
        Me.Day43 = New System.Windows.Forms.Label()
        Me.Day42 = New System.Windows.Forms.Label()
        Me.Day41 = New System.Windows.Forms.Label()
        Me.Day37 = New System.Windows.Forms.Label()
        Me.Day36 = New System.Windows.Forms.Label()
        Me.Day35 = New System.Windows.Forms.Label()
        Me.Day34 = New System.Windows.Forms.Label()
        Me.Day33 = New System.Windows.Forms.Label()
        Me.Day32 = New System.Windows.Forms.Label()
        Me.Day31 = New System.Windows.Forms.Label()
        Me.Day27 = New System.Windows.Forms.Label()
        Me.Day26 = New System.Windows.Forms.Label()
        Me.Day25 = New System.Windows.Forms.Label()
        Me.Day24 = New System.Windows.Forms.Label()
        Me.Day23 = New System.Windows.Forms.Label()
        Me.Day22 = New System.Windows.Forms.Label()
        Me.Day21 = New System.Windows.Forms.Label()
        Me.Day17 = New System.Windows.Forms.Label()
        Me.Day16 = New System.Windows.Forms.Label()
        Me.Day15 = New System.Windows.Forms.Label()
        Me.Day14 = New System.Windows.Forms.Label()
        Me.Day13 = New System.Windows.Forms.Label()
        Me.Day12 = New System.Windows.Forms.Label()
        Me.Day11 = New System.Windows.Forms.Label()
        Me.PnlEvntFrm = New System.Windows.Forms.Panel()
        Me.PnlEvntAdd = New System.Windows.Forms.Panel()
        Me.lblEvntAdd = New System.Windows.Forms.Label()
        Me.lblBarEvnt = New System.Windows.Forms.Label()
        Me.PnlEvntFnd = New System.Windows.Forms.Panel()
        Me.DgvEvntList = New System.Windows.Forms.DataGridView()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.TmrClock = New System.Windows.Forms.Timer(Me.components)
        Me.lblTime = New System.Windows.Forms.Label()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblArlt = New System.Windows.Forms.Label()
        Me.lblCale = New System.Windows.Forms.Label()
        Me.TtRemark = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblEvnt = New System.Windows.Forms.Label()
        Me.PicBtnDel = New System.Windows.Forms.PictureBox()
        Me.PicBtnEdt = New System.Windows.Forms.PictureBox()
        Me.PicBtnMrk = New System.Windows.Forms.PictureBox()
        Me.PnlFrm = New System.Windows.Forms.Panel()
        Me.PicAlarmWave = New System.Windows.Forms.PictureBox()
        Me.PnlBox.SuspendLayout()
        Me.PnlAlrtFrm.SuspendLayout()
        Me.PnlAlrtDelOld.SuspendLayout()
        Me.PnlAlrtDelAll.SuspendLayout()
        CType(Me.DgvAlrtList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlCaleFrm.SuspendLayout()
        Me.PnlCaleNav.SuspendLayout()
        Me.PnlCaleMth.SuspendLayout()
        Me.PnlEvntFrm.SuspendLayout()
        Me.PnlEvntAdd.SuspendLayout()
        CType(Me.DgvEvntList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBtnDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBtnEdt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBtnMrk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlFrm.SuspendLayout()
        CType(Me.PicAlarmWave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlBox
        '
        Me.PnlBox.BackColor = System.Drawing.Color.White
        Me.PnlBox.BackgroundImage = CType(resources.GetObject("PnlBox.BackgroundImage"), System.Drawing.Image)
        Me.PnlBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlBox.Controls.Add(Me.lblRegw)
        Me.PnlBox.Controls.Add(Me.PnlAlrtFrm)
        Me.PnlBox.Controls.Add(Me.lblExit)
        Me.PnlBox.Controls.Add(Me.lblHelp)
        Me.PnlBox.Controls.Add(Me.lblDock)
        Me.PnlBox.Controls.Add(Me.PnlCaleFrm)
        Me.PnlBox.Controls.Add(Me.PnlEvntFrm)
        Me.PnlBox.Controls.Add(Me.lblHead)
        Me.PnlBox.Location = New System.Drawing.Point(0, 0)
        Me.PnlBox.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlBox.Name = "PnlBox"
        Me.PnlBox.Size = New System.Drawing.Size(400, 300)
        Me.PnlBox.TabIndex = 35
        Me.PnlBox.Visible = False
        '
        'lblRegw
        '
        Me.lblRegw.BackColor = System.Drawing.Color.Transparent
        Me.lblRegw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRegw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblRegw.ForeColor = System.Drawing.Color.Transparent
        Me.lblRegw.Location = New System.Drawing.Point(351, 277)
        Me.lblRegw.Margin = New System.Windows.Forms.Padding(0)
        Me.lblRegw.Name = "lblRegw"
        Me.lblRegw.Size = New System.Drawing.Size(15, 15)
        Me.lblRegw.TabIndex = 52
        Me.lblRegw.Text = " "
        Me.lblRegw.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TtRemark.SetToolTip(Me.lblRegw, "Run when Windows starts")
        '
        'PnlAlrtFrm
        '
        Me.PnlAlrtFrm.BackColor = System.Drawing.Color.Transparent
        Me.PnlAlrtFrm.Controls.Add(Me.PnlAlrtDelOld)
        Me.PnlAlrtFrm.Controls.Add(Me.PnlAlrtDelAll)
        Me.PnlAlrtFrm.Controls.Add(Me.lblBarAlrt)
        Me.PnlAlrtFrm.Controls.Add(Me.DgvAlrtList)
        Me.PnlAlrtFrm.Location = New System.Drawing.Point(1, 65)
        Me.PnlAlrtFrm.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlAlrtFrm.Name = "PnlAlrtFrm"
        Me.PnlAlrtFrm.Size = New System.Drawing.Size(398, 200)
        Me.PnlAlrtFrm.TabIndex = 51
        '
        'PnlAlrtDelOld
        '
        Me.PnlAlrtDelOld.BackgroundImage = CType(resources.GetObject("PnlAlrtDelOld.BackgroundImage"), System.Drawing.Image)
        Me.PnlAlrtDelOld.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlAlrtDelOld.Controls.Add(Me.lblAlrtDelOld)
        Me.PnlAlrtDelOld.Location = New System.Drawing.Point(52, 174)
        Me.PnlAlrtDelOld.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlAlrtDelOld.Name = "PnlAlrtDelOld"
        Me.PnlAlrtDelOld.Size = New System.Drawing.Size(40, 20)
        Me.PnlAlrtDelOld.TabIndex = 12
        '
        'lblAlrtDelOld
        '
        Me.lblAlrtDelOld.BackColor = System.Drawing.Color.Transparent
        Me.lblAlrtDelOld.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAlrtDelOld.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAlrtDelOld.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblAlrtDelOld.Location = New System.Drawing.Point(0, 0)
        Me.lblAlrtDelOld.Margin = New System.Windows.Forms.Padding(0)
        Me.lblAlrtDelOld.Name = "lblAlrtDelOld"
        Me.lblAlrtDelOld.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.lblAlrtDelOld.Size = New System.Drawing.Size(40, 20)
        Me.lblAlrtDelOld.TabIndex = 45
        Me.lblAlrtDelOld.Text = " "
        Me.lblAlrtDelOld.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TtRemark.SetToolTip(Me.lblAlrtDelOld, "Delete alerts but today's")
        '
        'PnlAlrtDelAll
        '
        Me.PnlAlrtDelAll.BackgroundImage = CType(resources.GetObject("PnlAlrtDelAll.BackgroundImage"), System.Drawing.Image)
        Me.PnlAlrtDelAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlAlrtDelAll.Controls.Add(Me.lblAlrtDelAll)
        Me.PnlAlrtDelAll.Location = New System.Drawing.Point(6, 174)
        Me.PnlAlrtDelAll.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlAlrtDelAll.Name = "PnlAlrtDelAll"
        Me.PnlAlrtDelAll.Size = New System.Drawing.Size(40, 20)
        Me.PnlAlrtDelAll.TabIndex = 11
        '
        'lblAlrtDelAll
        '
        Me.lblAlrtDelAll.BackColor = System.Drawing.Color.Transparent
        Me.lblAlrtDelAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAlrtDelAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAlrtDelAll.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblAlrtDelAll.Location = New System.Drawing.Point(0, 0)
        Me.lblAlrtDelAll.Margin = New System.Windows.Forms.Padding(0)
        Me.lblAlrtDelAll.Name = "lblAlrtDelAll"
        Me.lblAlrtDelAll.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.lblAlrtDelAll.Size = New System.Drawing.Size(40, 20)
        Me.lblAlrtDelAll.TabIndex = 45
        Me.lblAlrtDelAll.Text = " "
        Me.lblAlrtDelAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TtRemark.SetToolTip(Me.lblAlrtDelAll, "Delete all alerts")
        '
        'lblBarAlrt
        '
        Me.lblBarAlrt.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.lblBarAlrt.Location = New System.Drawing.Point(0, 165)
        Me.lblBarAlrt.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBarAlrt.Name = "lblBarAlrt"
        Me.lblBarAlrt.Size = New System.Drawing.Size(398, 1)
        Me.lblBarAlrt.TabIndex = 10
        '
        'DgvAlrtList
        '
        Me.DgvAlrtList.AllowUserToAddRows = False
        Me.DgvAlrtList.AllowUserToDeleteRows = False
        Me.DgvAlrtList.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DgvAlrtList.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgvAlrtList.BackgroundColor = System.Drawing.Color.White
        Me.DgvAlrtList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgvAlrtList.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DgvAlrtList.ColumnHeadersHeight = 25
        Me.DgvAlrtList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DgvAlrtList.Dock = System.Windows.Forms.DockStyle.Top
        Me.DgvAlrtList.GridColor = System.Drawing.Color.White
        Me.DgvAlrtList.Location = New System.Drawing.Point(0, 0)
        Me.DgvAlrtList.Margin = New System.Windows.Forms.Padding(0)
        Me.DgvAlrtList.MultiSelect = False
        Me.DgvAlrtList.Name = "DgvAlrtList"
        Me.DgvAlrtList.ReadOnly = True
        Me.DgvAlrtList.RowHeadersVisible = False
        Me.DgvAlrtList.RowHeadersWidth = 4
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DgvAlrtList.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DgvAlrtList.RowTemplate.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.DgvAlrtList.RowTemplate.Height = 21
        Me.DgvAlrtList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DgvAlrtList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgvAlrtList.Size = New System.Drawing.Size(398, 165)
        Me.DgvAlrtList.TabIndex = 7
        '
        'lblExit
        '
        Me.lblExit.BackColor = System.Drawing.Color.Transparent
        Me.lblExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblExit.ForeColor = System.Drawing.Color.Transparent
        Me.lblExit.Location = New System.Drawing.Point(305, 277)
        Me.lblExit.Margin = New System.Windows.Forms.Padding(0)
        Me.lblExit.Name = "lblExit"
        Me.lblExit.Size = New System.Drawing.Size(15, 15)
        Me.lblExit.TabIndex = 50
        Me.lblExit.Text = " "
        Me.lblExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TtRemark.SetToolTip(Me.lblExit, "Exit")
        '
        'lblHelp
        '
        Me.lblHelp.BackColor = System.Drawing.Color.Transparent
        Me.lblHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblHelp.ForeColor = System.Drawing.Color.Transparent
        Me.lblHelp.Location = New System.Drawing.Point(328, 277)
        Me.lblHelp.Margin = New System.Windows.Forms.Padding(0)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(15, 15)
        Me.lblHelp.TabIndex = 49
        Me.lblHelp.Text = " "
        Me.lblHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TtRemark.SetToolTip(Me.lblHelp, "About")
        '
        'lblDock
        '
        Me.lblDock.BackColor = System.Drawing.Color.Transparent
        Me.lblDock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDock.ForeColor = System.Drawing.Color.Transparent
        Me.lblDock.Location = New System.Drawing.Point(374, 277)
        Me.lblDock.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDock.Name = "lblDock"
        Me.lblDock.Size = New System.Drawing.Size(15, 15)
        Me.lblDock.TabIndex = 47
        Me.lblDock.Text = " "
        Me.lblDock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TtRemark.SetToolTip(Me.lblDock, "Minimize")
        '
        'PnlCaleFrm
        '
        Me.PnlCaleFrm.BackColor = System.Drawing.Color.Transparent
        Me.PnlCaleFrm.Controls.Add(Me.PnlCaleNav)
        Me.PnlCaleFrm.Controls.Add(Me.PnlCaleMth)
        Me.PnlCaleFrm.Location = New System.Drawing.Point(1, 270)
        Me.PnlCaleFrm.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlCaleFrm.Name = "PnlCaleFrm"
        Me.PnlCaleFrm.Size = New System.Drawing.Size(398, 200)
        Me.PnlCaleFrm.TabIndex = 45
        '
        'PnlCaleNav
        '
        Me.PnlCaleNav.BackgroundImage = CType(resources.GetObject("PnlCaleNav.BackgroundImage"), System.Drawing.Image)
        Me.PnlCaleNav.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlCaleNav.Controls.Add(Me.YrNxt)
        Me.PnlCaleNav.Controls.Add(Me.YrPrv)
        Me.PnlCaleNav.Controls.Add(Me.Mth12)
        Me.PnlCaleNav.Controls.Add(Me.Mth06)
        Me.PnlCaleNav.Controls.Add(Me.Mth11)
        Me.PnlCaleNav.Controls.Add(Me.Mth05)
        Me.PnlCaleNav.Controls.Add(Me.Mth10)
        Me.PnlCaleNav.Controls.Add(Me.Mth04)
        Me.PnlCaleNav.Controls.Add(Me.Mth09)
        Me.PnlCaleNav.Controls.Add(Me.Mth03)
        Me.PnlCaleNav.Controls.Add(Me.Mth08)
        Me.PnlCaleNav.Controls.Add(Me.Mth02)
        Me.PnlCaleNav.Controls.Add(Me.Mth07)
        Me.PnlCaleNav.Controls.Add(Me.Mth01)
        Me.PnlCaleNav.Location = New System.Drawing.Point(283, 10)
        Me.PnlCaleNav.Name = "PnlCaleNav"
        Me.PnlCaleNav.Size = New System.Drawing.Size(107, 180)
        Me.PnlCaleNav.TabIndex = 47
        '
        'YrNxt
        '
        Me.YrNxt.BackColor = System.Drawing.Color.Transparent
        Me.YrNxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YrNxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.YrNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.YrNxt.Location = New System.Drawing.Point(58, 156)
        Me.YrNxt.Margin = New System.Windows.Forms.Padding(0)
        Me.YrNxt.Name = "YrNxt"
        Me.YrNxt.Size = New System.Drawing.Size(43, 20)
        Me.YrNxt.TabIndex = 61
        Me.YrNxt.Tag = ""
        Me.YrNxt.Text = "####"
        Me.YrNxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'YrPrv
        '
        Me.YrPrv.BackColor = System.Drawing.Color.Transparent
        Me.YrPrv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YrPrv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.YrPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.YrPrv.Location = New System.Drawing.Point(5, 156)
        Me.YrPrv.Margin = New System.Windows.Forms.Padding(0)
        Me.YrPrv.Name = "YrPrv"
        Me.YrPrv.Size = New System.Drawing.Size(44, 20)
        Me.YrPrv.TabIndex = 60
        Me.YrPrv.Tag = ""
        Me.YrPrv.Text = "####"
        Me.YrPrv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mth12
        '
        Me.Mth12.BackColor = System.Drawing.Color.Transparent
        Me.Mth12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mth12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Mth12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Mth12.Location = New System.Drawing.Point(58, 131)
        Me.Mth12.Margin = New System.Windows.Forms.Padding(0)
        Me.Mth12.Name = "Mth12"
        Me.Mth12.Size = New System.Drawing.Size(43, 20)
        Me.Mth12.TabIndex = 59
        Me.Mth12.Tag = ""
        Me.Mth12.Text = "DEC"
        Me.Mth12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mth06
        '
        Me.Mth06.BackColor = System.Drawing.Color.Transparent
        Me.Mth06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mth06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Mth06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Mth06.Location = New System.Drawing.Point(5, 131)
        Me.Mth06.Margin = New System.Windows.Forms.Padding(0)
        Me.Mth06.Name = "Mth06"
        Me.Mth06.Size = New System.Drawing.Size(44, 20)
        Me.Mth06.TabIndex = 58
        Me.Mth06.Tag = ""
        Me.Mth06.Text = "JUN"
        Me.Mth06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mth11
        '
        Me.Mth11.BackColor = System.Drawing.Color.Transparent
        Me.Mth11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mth11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Mth11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Mth11.Location = New System.Drawing.Point(58, 106)
        Me.Mth11.Margin = New System.Windows.Forms.Padding(0)
        Me.Mth11.Name = "Mth11"
        Me.Mth11.Size = New System.Drawing.Size(43, 20)
        Me.Mth11.TabIndex = 57
        Me.Mth11.Tag = ""
        Me.Mth11.Text = "NOV"
        Me.Mth11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mth05
        '
        Me.Mth05.BackColor = System.Drawing.Color.Transparent
        Me.Mth05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mth05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Mth05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Mth05.Location = New System.Drawing.Point(5, 106)
        Me.Mth05.Margin = New System.Windows.Forms.Padding(0)
        Me.Mth05.Name = "Mth05"
        Me.Mth05.Size = New System.Drawing.Size(44, 20)
        Me.Mth05.TabIndex = 56
        Me.Mth05.Tag = ""
        Me.Mth05.Text = "MAY"
        Me.Mth05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mth10
        '
        Me.Mth10.BackColor = System.Drawing.Color.Transparent
        Me.Mth10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mth10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Mth10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Mth10.Location = New System.Drawing.Point(58, 81)
        Me.Mth10.Margin = New System.Windows.Forms.Padding(0)
        Me.Mth10.Name = "Mth10"
        Me.Mth10.Size = New System.Drawing.Size(43, 20)
        Me.Mth10.TabIndex = 55
        Me.Mth10.Tag = ""
        Me.Mth10.Text = "OCT"
        Me.Mth10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mth04
        '
        Me.Mth04.BackColor = System.Drawing.Color.Transparent
        Me.Mth04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mth04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Mth04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Mth04.Location = New System.Drawing.Point(5, 81)
        Me.Mth04.Margin = New System.Windows.Forms.Padding(0)
        Me.Mth04.Name = "Mth04"
        Me.Mth04.Size = New System.Drawing.Size(44, 20)
        Me.Mth04.TabIndex = 54
        Me.Mth04.Tag = ""
        Me.Mth04.Text = "APR"
        Me.Mth04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mth09
        '
        Me.Mth09.BackColor = System.Drawing.Color.Transparent
        Me.Mth09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mth09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Mth09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Mth09.Location = New System.Drawing.Point(58, 55)
        Me.Mth09.Margin = New System.Windows.Forms.Padding(0)
        Me.Mth09.Name = "Mth09"
        Me.Mth09.Size = New System.Drawing.Size(43, 20)
        Me.Mth09.TabIndex = 53
        Me.Mth09.Tag = ""
        Me.Mth09.Text = "SEP"
        Me.Mth09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mth03
        '
        Me.Mth03.BackColor = System.Drawing.Color.Transparent
        Me.Mth03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mth03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Mth03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Mth03.Location = New System.Drawing.Point(5, 55)
        Me.Mth03.Margin = New System.Windows.Forms.Padding(0)
        Me.Mth03.Name = "Mth03"
        Me.Mth03.Size = New System.Drawing.Size(44, 20)
        Me.Mth03.TabIndex = 52
        Me.Mth03.Tag = ""
        Me.Mth03.Text = "MAR"
        Me.Mth03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mth08
        '
        Me.Mth08.BackColor = System.Drawing.Color.Transparent
        Me.Mth08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mth08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Mth08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Mth08.Location = New System.Drawing.Point(58, 30)
        Me.Mth08.Margin = New System.Windows.Forms.Padding(0)
        Me.Mth08.Name = "Mth08"
        Me.Mth08.Size = New System.Drawing.Size(43, 20)
        Me.Mth08.TabIndex = 51
        Me.Mth08.Tag = ""
        Me.Mth08.Text = "AUG"
        Me.Mth08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mth02
        '
        Me.Mth02.BackColor = System.Drawing.Color.Transparent
        Me.Mth02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mth02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Mth02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Mth02.Location = New System.Drawing.Point(5, 30)
        Me.Mth02.Margin = New System.Windows.Forms.Padding(0)
        Me.Mth02.Name = "Mth02"
        Me.Mth02.Size = New System.Drawing.Size(44, 20)
        Me.Mth02.TabIndex = 50
        Me.Mth02.Tag = ""
        Me.Mth02.Text = "FEB"
        Me.Mth02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mth07
        '
        Me.Mth07.BackColor = System.Drawing.Color.Transparent
        Me.Mth07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mth07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Mth07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Mth07.Location = New System.Drawing.Point(58, 5)
        Me.Mth07.Margin = New System.Windows.Forms.Padding(0)
        Me.Mth07.Name = "Mth07"
        Me.Mth07.Size = New System.Drawing.Size(43, 20)
        Me.Mth07.TabIndex = 49
        Me.Mth07.Tag = ""
        Me.Mth07.Text = "JUL"
        Me.Mth07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mth01
        '
        Me.Mth01.BackColor = System.Drawing.Color.Transparent
        Me.Mth01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mth01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Mth01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Mth01.Location = New System.Drawing.Point(5, 5)
        Me.Mth01.Margin = New System.Windows.Forms.Padding(0)
        Me.Mth01.Name = "Mth01"
        Me.Mth01.Size = New System.Drawing.Size(44, 20)
        Me.Mth01.TabIndex = 48
        Me.Mth01.Tag = ""
        Me.Mth01.Text = "JAN"
        Me.Mth01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlCaleMth
        '
        Me.PnlCaleMth.BackColor = System.Drawing.Color.Transparent
        Me.PnlCaleMth.BackgroundImage = CType(resources.GetObject("PnlCaleMth.BackgroundImage"), System.Drawing.Image)
        Me.PnlCaleMth.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlCaleMth.Controls.Add(Me.Day67)
        Me.PnlCaleMth.Controls.Add(Me.Day66)
        Me.PnlCaleMth.Controls.Add(Me.Day65)
        Me.PnlCaleMth.Controls.Add(Me.Day64)
        Me.PnlCaleMth.Controls.Add(Me.Day63)
        Me.PnlCaleMth.Controls.Add(Me.Day62)
        Me.PnlCaleMth.Controls.Add(Me.Day61)
        Me.PnlCaleMth.Controls.Add(Me.Day57)
        Me.PnlCaleMth.Controls.Add(Me.Day56)
        Me.PnlCaleMth.Controls.Add(Me.Day55)
        Me.PnlCaleMth.Controls.Add(Me.Day54)
        Me.PnlCaleMth.Controls.Add(Me.Day53)
        Me.PnlCaleMth.Controls.Add(Me.Day52)
        Me.PnlCaleMth.Controls.Add(Me.Day51)
        Me.PnlCaleMth.Controls.Add(Me.Day47)
        Me.PnlCaleMth.Controls.Add(Me.Day46)
        Me.PnlCaleMth.Controls.Add(Me.Day45)
        Me.PnlCaleMth.Controls.Add(Me.Day44)
        Me.PnlCaleMth.Controls.Add(Me.Day43)
        Me.PnlCaleMth.Controls.Add(Me.Day42)
        Me.PnlCaleMth.Controls.Add(Me.Day41)
        Me.PnlCaleMth.Controls.Add(Me.Day37)
        Me.PnlCaleMth.Controls.Add(Me.Day36)
        Me.PnlCaleMth.Controls.Add(Me.Day35)
        Me.PnlCaleMth.Controls.Add(Me.Day34)
        Me.PnlCaleMth.Controls.Add(Me.Day33)
        Me.PnlCaleMth.Controls.Add(Me.Day32)
        Me.PnlCaleMth.Controls.Add(Me.Day31)
        Me.PnlCaleMth.Controls.Add(Me.Day27)
        Me.PnlCaleMth.Controls.Add(Me.Day26)
        Me.PnlCaleMth.Controls.Add(Me.Day25)
        Me.PnlCaleMth.Controls.Add(Me.Day24)
        Me.PnlCaleMth.Controls.Add(Me.Day23)
        Me.PnlCaleMth.Controls.Add(Me.Day22)
        Me.PnlCaleMth.Controls.Add(Me.Day21)
        Me.PnlCaleMth.Controls.Add(Me.Day17)
        Me.PnlCaleMth.Controls.Add(Me.Day16)
        Me.PnlCaleMth.Controls.Add(Me.Day15)
        Me.PnlCaleMth.Controls.Add(Me.Day14)
        Me.PnlCaleMth.Controls.Add(Me.Day13)
        Me.PnlCaleMth.Controls.Add(Me.Day12)
        Me.PnlCaleMth.Controls.Add(Me.Day11)
        Me.PnlCaleMth.Location = New System.Drawing.Point(10, 10)
        Me.PnlCaleMth.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlCaleMth.Name = "PnlCaleMth"
        Me.PnlCaleMth.Size = New System.Drawing.Size(265, 180)
        Me.PnlCaleMth.TabIndex = 46
        '
        'Day67
        '
        Me.Day67.BackColor = System.Drawing.Color.Transparent
        Me.Day67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day67.Location = New System.Drawing.Point(226, 154)
        Me.Day67.Margin = New System.Windows.Forms.Padding(0)
        Me.Day67.Name = "Day67"
        Me.Day67.Size = New System.Drawing.Size(36, 20)
        Me.Day67.TabIndex = 85
        Me.Day67.Text = "##"
        Me.Day67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day66
        '
        Me.Day66.BackColor = System.Drawing.Color.Transparent
        Me.Day66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day66.Location = New System.Drawing.Point(189, 154)
        Me.Day66.Margin = New System.Windows.Forms.Padding(0)
        Me.Day66.Name = "Day66"
        Me.Day66.Size = New System.Drawing.Size(36, 20)
        Me.Day66.TabIndex = 84
        Me.Day66.Text = "##"
        Me.Day66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day65
        '
        Me.Day65.BackColor = System.Drawing.Color.Transparent
        Me.Day65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day65.Location = New System.Drawing.Point(152, 154)
        Me.Day65.Margin = New System.Windows.Forms.Padding(0)
        Me.Day65.Name = "Day65"
        Me.Day65.Size = New System.Drawing.Size(36, 20)
        Me.Day65.TabIndex = 83
        Me.Day65.Text = "##"
        Me.Day65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day64
        '
        Me.Day64.BackColor = System.Drawing.Color.Transparent
        Me.Day64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day64.Location = New System.Drawing.Point(115, 154)
        Me.Day64.Margin = New System.Windows.Forms.Padding(0)
        Me.Day64.Name = "Day64"
        Me.Day64.Size = New System.Drawing.Size(36, 20)
        Me.Day64.TabIndex = 82
        Me.Day64.Text = "##"
        Me.Day64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day63
        '
        Me.Day63.BackColor = System.Drawing.Color.Transparent
        Me.Day63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day63.Location = New System.Drawing.Point(78, 154)
        Me.Day63.Margin = New System.Windows.Forms.Padding(0)
        Me.Day63.Name = "Day63"
        Me.Day63.Size = New System.Drawing.Size(36, 20)
        Me.Day63.TabIndex = 81
        Me.Day63.Text = "##"
        Me.Day63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day62
        '
        Me.Day62.BackColor = System.Drawing.Color.Transparent
        Me.Day62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day62.Location = New System.Drawing.Point(41, 154)
        Me.Day62.Margin = New System.Windows.Forms.Padding(0)
        Me.Day62.Name = "Day62"
        Me.Day62.Size = New System.Drawing.Size(36, 20)
        Me.Day62.TabIndex = 80
        Me.Day62.Text = "##"
        Me.Day62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day61
        '
        Me.Day61.BackColor = System.Drawing.Color.Transparent
        Me.Day61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day61.Location = New System.Drawing.Point(4, 154)
        Me.Day61.Margin = New System.Windows.Forms.Padding(0)
        Me.Day61.Name = "Day61"
        Me.Day61.Size = New System.Drawing.Size(36, 20)
        Me.Day61.TabIndex = 79
        Me.Day61.Text = "##"
        Me.Day61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day57
        '
        Me.Day57.BackColor = System.Drawing.Color.Transparent
        Me.Day57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day57.Location = New System.Drawing.Point(226, 129)
        Me.Day57.Margin = New System.Windows.Forms.Padding(0)
        Me.Day57.Name = "Day57"
        Me.Day57.Size = New System.Drawing.Size(36, 20)
        Me.Day57.TabIndex = 78
        Me.Day57.Text = "##"
        Me.Day57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day56
        '
        Me.Day56.BackColor = System.Drawing.Color.Transparent
        Me.Day56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day56.Location = New System.Drawing.Point(189, 129)
        Me.Day56.Margin = New System.Windows.Forms.Padding(0)
        Me.Day56.Name = "Day56"
        Me.Day56.Size = New System.Drawing.Size(36, 20)
        Me.Day56.TabIndex = 77
        Me.Day56.Text = "##"
        Me.Day56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day55
        '
        Me.Day55.BackColor = System.Drawing.Color.Transparent
        Me.Day55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day55.Location = New System.Drawing.Point(152, 129)
        Me.Day55.Margin = New System.Windows.Forms.Padding(0)
        Me.Day55.Name = "Day55"
        Me.Day55.Size = New System.Drawing.Size(36, 20)
        Me.Day55.TabIndex = 76
        Me.Day55.Text = "##"
        Me.Day55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day54
        '
        Me.Day54.BackColor = System.Drawing.Color.Transparent
        Me.Day54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day54.Location = New System.Drawing.Point(115, 129)
        Me.Day54.Margin = New System.Windows.Forms.Padding(0)
        Me.Day54.Name = "Day54"
        Me.Day54.Size = New System.Drawing.Size(36, 20)
        Me.Day54.TabIndex = 75
        Me.Day54.Text = "##"
        Me.Day54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day53
        '
        Me.Day53.BackColor = System.Drawing.Color.Transparent
        Me.Day53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day53.Location = New System.Drawing.Point(78, 129)
        Me.Day53.Margin = New System.Windows.Forms.Padding(0)
        Me.Day53.Name = "Day53"
        Me.Day53.Size = New System.Drawing.Size(36, 20)
        Me.Day53.TabIndex = 74
        Me.Day53.Text = "##"
        Me.Day53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day52
        '
        Me.Day52.BackColor = System.Drawing.Color.Transparent
        Me.Day52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day52.Location = New System.Drawing.Point(41, 129)
        Me.Day52.Margin = New System.Windows.Forms.Padding(0)
        Me.Day52.Name = "Day52"
        Me.Day52.Size = New System.Drawing.Size(36, 20)
        Me.Day52.TabIndex = 73
        Me.Day52.Text = "##"
        Me.Day52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day51
        '
        Me.Day51.BackColor = System.Drawing.Color.Transparent
        Me.Day51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day51.Location = New System.Drawing.Point(4, 129)
        Me.Day51.Margin = New System.Windows.Forms.Padding(0)
        Me.Day51.Name = "Day51"
        Me.Day51.Size = New System.Drawing.Size(36, 20)
        Me.Day51.TabIndex = 72
        Me.Day51.Text = "##"
        Me.Day51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day47
        '
        Me.Day47.BackColor = System.Drawing.Color.Transparent
        Me.Day47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day47.Location = New System.Drawing.Point(226, 104)
        Me.Day47.Margin = New System.Windows.Forms.Padding(0)
        Me.Day47.Name = "Day47"
        Me.Day47.Size = New System.Drawing.Size(36, 20)
        Me.Day47.TabIndex = 71
        Me.Day47.Text = "##"
        Me.Day47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day46
        '
        Me.Day46.BackColor = System.Drawing.Color.Transparent
        Me.Day46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day46.Location = New System.Drawing.Point(189, 104)
        Me.Day46.Margin = New System.Windows.Forms.Padding(0)
        Me.Day46.Name = "Day46"
        Me.Day46.Size = New System.Drawing.Size(36, 20)
        Me.Day46.TabIndex = 70
        Me.Day46.Text = "##"
        Me.Day46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day45
        '
        Me.Day45.BackColor = System.Drawing.Color.Transparent
        Me.Day45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day45.Location = New System.Drawing.Point(152, 104)
        Me.Day45.Margin = New System.Windows.Forms.Padding(0)
        Me.Day45.Name = "Day45"
        Me.Day45.Size = New System.Drawing.Size(36, 20)
        Me.Day45.TabIndex = 69
        Me.Day45.Text = "##"
        Me.Day45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day44
        '
        Me.Day44.BackColor = System.Drawing.Color.Transparent
        Me.Day44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day44.Location = New System.Drawing.Point(115, 104)
        Me.Day44.Margin = New System.Windows.Forms.Padding(0)
        Me.Day44.Name = "Day44"
        Me.Day44.Size = New System.Drawing.Size(36, 20)
        Me.Day44.TabIndex = 68
        Me.Day44.Text = "##"
        Me.Day44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day43
        '
        Me.Day43.BackColor = System.Drawing.Color.Transparent
        Me.Day43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day43.Location = New System.Drawing.Point(78, 104)
        Me.Day43.Margin = New System.Windows.Forms.Padding(0)
        Me.Day43.Name = "Day43"
        Me.Day43.Size = New System.Drawing.Size(36, 20)
        Me.Day43.TabIndex = 67
        Me.Day43.Text = "##"
        Me.Day43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day42
        '
        Me.Day42.BackColor = System.Drawing.Color.Transparent
        Me.Day42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day42.Location = New System.Drawing.Point(41, 104)
        Me.Day42.Margin = New System.Windows.Forms.Padding(0)
        Me.Day42.Name = "Day42"
        Me.Day42.Size = New System.Drawing.Size(36, 20)
        Me.Day42.TabIndex = 66
        Me.Day42.Text = "##"
        Me.Day42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day41
        '
        Me.Day41.BackColor = System.Drawing.Color.Transparent
        Me.Day41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day41.Location = New System.Drawing.Point(4, 104)
        Me.Day41.Margin = New System.Windows.Forms.Padding(0)
        Me.Day41.Name = "Day41"
        Me.Day41.Size = New System.Drawing.Size(36, 20)
        Me.Day41.TabIndex = 65
        Me.Day41.Text = "##"
        Me.Day41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day37
        '
        Me.Day37.BackColor = System.Drawing.Color.Transparent
        Me.Day37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day37.Location = New System.Drawing.Point(226, 79)
        Me.Day37.Margin = New System.Windows.Forms.Padding(0)
        Me.Day37.Name = "Day37"
        Me.Day37.Size = New System.Drawing.Size(36, 20)
        Me.Day37.TabIndex = 64
        Me.Day37.Text = "##"
        Me.Day37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day36
        '
        Me.Day36.BackColor = System.Drawing.Color.Transparent
        Me.Day36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day36.Location = New System.Drawing.Point(189, 79)
        Me.Day36.Margin = New System.Windows.Forms.Padding(0)
        Me.Day36.Name = "Day36"
        Me.Day36.Size = New System.Drawing.Size(36, 20)
        Me.Day36.TabIndex = 63
        Me.Day36.Text = "##"
        Me.Day36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day35
        '
        Me.Day35.BackColor = System.Drawing.Color.Transparent
        Me.Day35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day35.Location = New System.Drawing.Point(152, 79)
        Me.Day35.Margin = New System.Windows.Forms.Padding(0)
        Me.Day35.Name = "Day35"
        Me.Day35.Size = New System.Drawing.Size(36, 20)
        Me.Day35.TabIndex = 62
        Me.Day35.Text = "##"
        Me.Day35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day34
        '
        Me.Day34.BackColor = System.Drawing.Color.Transparent
        Me.Day34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day34.Location = New System.Drawing.Point(115, 79)
        Me.Day34.Margin = New System.Windows.Forms.Padding(0)
        Me.Day34.Name = "Day34"
        Me.Day34.Size = New System.Drawing.Size(36, 20)
        Me.Day34.TabIndex = 61
        Me.Day34.Text = "##"
        Me.Day34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day33
        '
        Me.Day33.BackColor = System.Drawing.Color.Transparent
        Me.Day33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day33.Location = New System.Drawing.Point(78, 79)
        Me.Day33.Margin = New System.Windows.Forms.Padding(0)
        Me.Day33.Name = "Day33"
        Me.Day33.Size = New System.Drawing.Size(36, 20)
        Me.Day33.TabIndex = 60
        Me.Day33.Text = "##"
        Me.Day33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day32
        '
        Me.Day32.BackColor = System.Drawing.Color.Transparent
        Me.Day32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day32.Location = New System.Drawing.Point(41, 79)
        Me.Day32.Margin = New System.Windows.Forms.Padding(0)
        Me.Day32.Name = "Day32"
        Me.Day32.Size = New System.Drawing.Size(36, 20)
        Me.Day32.TabIndex = 59
        Me.Day32.Text = "##"
        Me.Day32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day31
        '
        Me.Day31.BackColor = System.Drawing.Color.Transparent
        Me.Day31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day31.Location = New System.Drawing.Point(4, 79)
        Me.Day31.Margin = New System.Windows.Forms.Padding(0)
        Me.Day31.Name = "Day31"
        Me.Day31.Size = New System.Drawing.Size(36, 20)
        Me.Day31.TabIndex = 58
        Me.Day31.Text = "##"
        Me.Day31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day27
        '
        Me.Day27.BackColor = System.Drawing.Color.Transparent
        Me.Day27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day27.Location = New System.Drawing.Point(226, 54)
        Me.Day27.Margin = New System.Windows.Forms.Padding(0)
        Me.Day27.Name = "Day27"
        Me.Day27.Size = New System.Drawing.Size(36, 20)
        Me.Day27.TabIndex = 57
        Me.Day27.Text = "##"
        Me.Day27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day26
        '
        Me.Day26.BackColor = System.Drawing.Color.Transparent
        Me.Day26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day26.Location = New System.Drawing.Point(189, 54)
        Me.Day26.Margin = New System.Windows.Forms.Padding(0)
        Me.Day26.Name = "Day26"
        Me.Day26.Size = New System.Drawing.Size(36, 20)
        Me.Day26.TabIndex = 56
        Me.Day26.Text = "##"
        Me.Day26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day25
        '
        Me.Day25.BackColor = System.Drawing.Color.Transparent
        Me.Day25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day25.Location = New System.Drawing.Point(152, 54)
        Me.Day25.Margin = New System.Windows.Forms.Padding(0)
        Me.Day25.Name = "Day25"
        Me.Day25.Size = New System.Drawing.Size(36, 20)
        Me.Day25.TabIndex = 55
        Me.Day25.Text = "##"
        Me.Day25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day24
        '
        Me.Day24.BackColor = System.Drawing.Color.Transparent
        Me.Day24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day24.Location = New System.Drawing.Point(115, 54)
        Me.Day24.Margin = New System.Windows.Forms.Padding(0)
        Me.Day24.Name = "Day24"
        Me.Day24.Size = New System.Drawing.Size(36, 20)
        Me.Day24.TabIndex = 54
        Me.Day24.Text = "##"
        Me.Day24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day23
        '
        Me.Day23.BackColor = System.Drawing.Color.Transparent
        Me.Day23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day23.Location = New System.Drawing.Point(78, 54)
        Me.Day23.Margin = New System.Windows.Forms.Padding(0)
        Me.Day23.Name = "Day23"
        Me.Day23.Size = New System.Drawing.Size(36, 20)
        Me.Day23.TabIndex = 53
        Me.Day23.Text = "##"
        Me.Day23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day22
        '
        Me.Day22.BackColor = System.Drawing.Color.Transparent
        Me.Day22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day22.Location = New System.Drawing.Point(41, 54)
        Me.Day22.Margin = New System.Windows.Forms.Padding(0)
        Me.Day22.Name = "Day22"
        Me.Day22.Size = New System.Drawing.Size(36, 20)
        Me.Day22.TabIndex = 52
        Me.Day22.Text = "##"
        Me.Day22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day21
        '
        Me.Day21.BackColor = System.Drawing.Color.Transparent
        Me.Day21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day21.Location = New System.Drawing.Point(4, 54)
        Me.Day21.Margin = New System.Windows.Forms.Padding(0)
        Me.Day21.Name = "Day21"
        Me.Day21.Size = New System.Drawing.Size(36, 20)
        Me.Day21.TabIndex = 51
        Me.Day21.Text = "##"
        Me.Day21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day17
        '
        Me.Day17.BackColor = System.Drawing.Color.Transparent
        Me.Day17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day17.Location = New System.Drawing.Point(226, 29)
        Me.Day17.Margin = New System.Windows.Forms.Padding(0)
        Me.Day17.Name = "Day17"
        Me.Day17.Size = New System.Drawing.Size(36, 20)
        Me.Day17.TabIndex = 50
        Me.Day17.Text = "##"
        Me.Day17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day16
        '
        Me.Day16.BackColor = System.Drawing.Color.Transparent
        Me.Day16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day16.Location = New System.Drawing.Point(189, 29)
        Me.Day16.Margin = New System.Windows.Forms.Padding(0)
        Me.Day16.Name = "Day16"
        Me.Day16.Size = New System.Drawing.Size(36, 20)
        Me.Day16.TabIndex = 49
        Me.Day16.Text = "##"
        Me.Day16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day15
        '
        Me.Day15.BackColor = System.Drawing.Color.Transparent
        Me.Day15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day15.Location = New System.Drawing.Point(152, 29)
        Me.Day15.Margin = New System.Windows.Forms.Padding(0)
        Me.Day15.Name = "Day15"
        Me.Day15.Size = New System.Drawing.Size(36, 20)
        Me.Day15.TabIndex = 48
        Me.Day15.Text = "##"
        Me.Day15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day14
        '
        Me.Day14.BackColor = System.Drawing.Color.Transparent
        Me.Day14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day14.Location = New System.Drawing.Point(115, 29)
        Me.Day14.Margin = New System.Windows.Forms.Padding(0)
        Me.Day14.Name = "Day14"
        Me.Day14.Size = New System.Drawing.Size(36, 20)
        Me.Day14.TabIndex = 47
        Me.Day14.Text = "##"
        Me.Day14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day13
        '
        Me.Day13.BackColor = System.Drawing.Color.Transparent
        Me.Day13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day13.Location = New System.Drawing.Point(78, 29)
        Me.Day13.Margin = New System.Windows.Forms.Padding(0)
        Me.Day13.Name = "Day13"
        Me.Day13.Size = New System.Drawing.Size(36, 20)
        Me.Day13.TabIndex = 46
        Me.Day13.Text = "##"
        Me.Day13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day12
        '
        Me.Day12.BackColor = System.Drawing.Color.Transparent
        Me.Day12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day12.Location = New System.Drawing.Point(41, 29)
        Me.Day12.Margin = New System.Windows.Forms.Padding(0)
        Me.Day12.Name = "Day12"
        Me.Day12.Size = New System.Drawing.Size(36, 20)
        Me.Day12.TabIndex = 45
        Me.Day12.Text = "##"
        Me.Day12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day11
        '
        Me.Day11.BackColor = System.Drawing.Color.Transparent
        Me.Day11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Day11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Day11.Location = New System.Drawing.Point(4, 29)
        Me.Day11.Margin = New System.Windows.Forms.Padding(0)
        Me.Day11.Name = "Day11"
        Me.Day11.Size = New System.Drawing.Size(36, 20)
        Me.Day11.TabIndex = 44
        Me.Day11.Text = "##"
        Me.Day11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlEvntFrm
        '
        Me.PnlEvntFrm.BackColor = System.Drawing.Color.Transparent
        Me.PnlEvntFrm.Controls.Add(Me.PnlEvntAdd)
        Me.PnlEvntFrm.Controls.Add(Me.lblBarEvnt)
        Me.PnlEvntFrm.Controls.Add(Me.PnlEvntFnd)
        Me.PnlEvntFrm.Controls.Add(Me.DgvEvntList)
        Me.PnlEvntFrm.Location = New System.Drawing.Point(1, 270)
        Me.PnlEvntFrm.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlEvntFrm.Name = "PnlEvntFrm"
        Me.PnlEvntFrm.Size = New System.Drawing.Size(398, 200)
        Me.PnlEvntFrm.TabIndex = 48
        '
        'PnlEvntAdd
        '
        Me.PnlEvntAdd.BackgroundImage = CType(resources.GetObject("PnlEvntAdd.BackgroundImage"), System.Drawing.Image)
        Me.PnlEvntAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlEvntAdd.Controls.Add(Me.lblEvntAdd)
        Me.PnlEvntAdd.Location = New System.Drawing.Point(350, 174)
        Me.PnlEvntAdd.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlEvntAdd.Name = "PnlEvntAdd"
        Me.PnlEvntAdd.Size = New System.Drawing.Size(40, 20)
        Me.PnlEvntAdd.TabIndex = 9
        '
        'lblEvntAdd
        '
        Me.lblEvntAdd.BackColor = System.Drawing.Color.Transparent
        Me.lblEvntAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEvntAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblEvntAdd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblEvntAdd.Location = New System.Drawing.Point(0, 0)
        Me.lblEvntAdd.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEvntAdd.Name = "lblEvntAdd"
        Me.lblEvntAdd.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.lblEvntAdd.Size = New System.Drawing.Size(40, 20)
        Me.lblEvntAdd.TabIndex = 45
        Me.lblEvntAdd.Text = " "
        Me.lblEvntAdd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TtRemark.SetToolTip(Me.lblEvntAdd, "Add Event")
        '
        'lblBarEvnt
        '
        Me.lblBarEvnt.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.lblBarEvnt.Location = New System.Drawing.Point(0, 165)
        Me.lblBarEvnt.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBarEvnt.Name = "lblBarEvnt"
        Me.lblBarEvnt.Size = New System.Drawing.Size(398, 1)
        Me.lblBarEvnt.TabIndex = 9
        '
        'PnlEvntFnd
        '
        Me.PnlEvntFnd.BackgroundImage = CType(resources.GetObject("PnlEvntFnd.BackgroundImage"), System.Drawing.Image)
        Me.PnlEvntFnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlEvntFnd.Location = New System.Drawing.Point(6, 174)
        Me.PnlEvntFnd.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlEvntFnd.Name = "PnlEvntFnd"
        Me.PnlEvntFnd.Size = New System.Drawing.Size(150, 20)
        Me.PnlEvntFnd.TabIndex = 8
        '
        'DgvEvntList
        '
        Me.DgvEvntList.AllowUserToAddRows = False
        Me.DgvEvntList.AllowUserToDeleteRows = False
        Me.DgvEvntList.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DgvEvntList.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DgvEvntList.BackgroundColor = System.Drawing.Color.White
        Me.DgvEvntList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgvEvntList.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DgvEvntList.ColumnHeadersHeight = 25
        Me.DgvEvntList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DgvEvntList.Dock = System.Windows.Forms.DockStyle.Top
        Me.DgvEvntList.GridColor = System.Drawing.Color.White
        Me.DgvEvntList.Location = New System.Drawing.Point(0, 0)
        Me.DgvEvntList.Margin = New System.Windows.Forms.Padding(0)
        Me.DgvEvntList.MultiSelect = False
        Me.DgvEvntList.Name = "DgvEvntList"
        Me.DgvEvntList.ReadOnly = True
        Me.DgvEvntList.RowHeadersVisible = False
        Me.DgvEvntList.RowHeadersWidth = 4
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DgvEvntList.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DgvEvntList.RowTemplate.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.DgvEvntList.RowTemplate.Height = 21
        Me.DgvEvntList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DgvEvntList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgvEvntList.Size = New System.Drawing.Size(398, 165)
        Me.DgvEvntList.TabIndex = 7
        '
        'lblHead
        '
        Me.lblHead.BackColor = System.Drawing.Color.Transparent
        Me.lblHead.Font = New System.Drawing.Font("Arial Narrow", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblHead.ForeColor = System.Drawing.Color.Gray
        Me.lblHead.Location = New System.Drawing.Point(0, 40)
        Me.lblHead.Margin = New System.Windows.Forms.Padding(0)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblHead.Size = New System.Drawing.Size(400, 22)
        Me.lblHead.TabIndex = 44
        Me.lblHead.Text = "##-##-####"
        Me.lblHead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TmrClock
        '
        Me.TmrClock.Interval = 1000
        '
        'lblTime
        '
        Me.lblTime.BackColor = System.Drawing.Color.Transparent
        Me.lblTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblTime.Location = New System.Drawing.Point(247, 0)
        Me.lblTime.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(77, 22)
        Me.lblTime.TabIndex = 42
        Me.lblTime.Text = "##:##:##"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TtRemark.SetToolTip(Me.lblTime, "Time")
        '
        'lblDate
        '
        Me.lblDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblDate.Location = New System.Drawing.Point(313, 0)
        Me.lblDate.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(78, 22)
        Me.lblDate.TabIndex = 43
        Me.lblDate.Text = "##-##-####"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TtRemark.SetToolTip(Me.lblDate, "Date")
        '
        'lblArlt
        '
        Me.lblArlt.BackColor = System.Drawing.Color.Transparent
        Me.lblArlt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblArlt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblArlt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblArlt.Location = New System.Drawing.Point(171, 0)
        Me.lblArlt.Margin = New System.Windows.Forms.Padding(0)
        Me.lblArlt.Name = "lblArlt"
        Me.lblArlt.Padding = New System.Windows.Forms.Padding(13, 0, 0, 0)
        Me.lblArlt.Size = New System.Drawing.Size(44, 20)
        Me.lblArlt.TabIndex = 44
        Me.lblArlt.Text = "000+"
        Me.lblArlt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TtRemark.SetToolTip(Me.lblArlt, "Alerts")
        '
        'lblCale
        '
        Me.lblCale.BackColor = System.Drawing.Color.Transparent
        Me.lblCale.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblCale.ForeColor = System.Drawing.Color.Firebrick
        Me.lblCale.Location = New System.Drawing.Point(127, 0)
        Me.lblCale.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCale.Name = "lblCale"
        Me.lblCale.Size = New System.Drawing.Size(17, 20)
        Me.lblCale.TabIndex = 46
        Me.lblCale.Text = " "
        Me.lblCale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TtRemark.SetToolTip(Me.lblCale, "Calendar")
        '
        'lblEvnt
        '
        Me.lblEvnt.BackColor = System.Drawing.Color.Transparent
        Me.lblEvnt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEvnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblEvnt.ForeColor = System.Drawing.Color.Firebrick
        Me.lblEvnt.Location = New System.Drawing.Point(149, 0)
        Me.lblEvnt.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEvnt.Name = "lblEvnt"
        Me.lblEvnt.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.lblEvnt.Size = New System.Drawing.Size(17, 20)
        Me.lblEvnt.TabIndex = 45
        Me.lblEvnt.Text = " "
        Me.lblEvnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TtRemark.SetToolTip(Me.lblEvnt, "Events")
        '
        'PicBtnDel
        '
        Me.PicBtnDel.BackgroundImage = CType(resources.GetObject("PicBtnDel.BackgroundImage"), System.Drawing.Image)
        Me.PicBtnDel.Location = New System.Drawing.Point(303, 276)
        Me.PicBtnDel.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBtnDel.Name = "PicBtnDel"
        Me.PicBtnDel.Size = New System.Drawing.Size(16, 16)
        Me.PicBtnDel.TabIndex = 51
        Me.PicBtnDel.TabStop = False
        Me.PicBtnDel.Visible = False
        '
        'PicBtnEdt
        '
        Me.PicBtnEdt.BackgroundImage = CType(resources.GetObject("PicBtnEdt.BackgroundImage"), System.Drawing.Image)
        Me.PicBtnEdt.Location = New System.Drawing.Point(282, 276)
        Me.PicBtnEdt.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBtnEdt.Name = "PicBtnEdt"
        Me.PicBtnEdt.Size = New System.Drawing.Size(16, 16)
        Me.PicBtnEdt.TabIndex = 52
        Me.PicBtnEdt.TabStop = False
        Me.PicBtnEdt.Visible = False
        '
        'PicBtnMrk
        '
        Me.PicBtnMrk.BackgroundImage = CType(resources.GetObject("PicBtnMrk.BackgroundImage"), System.Drawing.Image)
        Me.PicBtnMrk.Location = New System.Drawing.Point(261, 276)
        Me.PicBtnMrk.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBtnMrk.Name = "PicBtnMrk"
        Me.PicBtnMrk.Size = New System.Drawing.Size(16, 16)
        Me.PicBtnMrk.TabIndex = 53
        Me.PicBtnMrk.TabStop = False
        Me.PicBtnMrk.Visible = False
        '
        'PnlFrm
        '
        Me.PnlFrm.BackgroundImage = CType(resources.GetObject("PnlFrm.BackgroundImage"), System.Drawing.Image)
        Me.PnlFrm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PnlFrm.Controls.Add(Me.PicAlarmWave)
        Me.PnlFrm.Controls.Add(Me.lblEvnt)
        Me.PnlFrm.Controls.Add(Me.lblCale)
        Me.PnlFrm.Controls.Add(Me.lblTime)
        Me.PnlFrm.Controls.Add(Me.lblDate)
        Me.PnlFrm.Controls.Add(Me.lblArlt)
        Me.PnlFrm.Controls.Add(Me.PnlBox)
        Me.PnlFrm.Controls.Add(Me.PicBtnMrk)
        Me.PnlFrm.Controls.Add(Me.PicBtnEdt)
        Me.PnlFrm.Controls.Add(Me.PicBtnDel)
        Me.PnlFrm.Dock = System.Windows.Forms.DockStyle.Right
        Me.PnlFrm.Location = New System.Drawing.Point(0, 0)
        Me.PnlFrm.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlFrm.Name = "PnlFrm"
        Me.PnlFrm.Size = New System.Drawing.Size(400, 300)
        Me.PnlFrm.TabIndex = 54
        '
        'PicAlarmWave
        '
        Me.PicAlarmWave.BackColor = System.Drawing.Color.Transparent
        Me.PicAlarmWave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicAlarmWave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAlarmWave.Image = CType(resources.GetObject("PicAlarmWave.Image"), System.Drawing.Image)
        Me.PicAlarmWave.Location = New System.Drawing.Point(219, 3)
        Me.PicAlarmWave.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAlarmWave.Name = "PicAlarmWave"
        Me.PicAlarmWave.Size = New System.Drawing.Size(21, 16)
        Me.PicAlarmWave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PicAlarmWave.TabIndex = 54
        Me.PicAlarmWave.TabStop = False
        Me.PicAlarmWave.Visible = False
        '
        'MainWin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Maroon
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.ControlBox = False
        Me.Controls.Add(Me.PnlFrm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MainWin"
        Me.ShowInTaskbar = False
        Me.Text = "MainWin"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Maroon
        Me.PnlBox.ResumeLayout(False)
        Me.PnlAlrtFrm.ResumeLayout(False)
        Me.PnlAlrtDelOld.ResumeLayout(False)
        Me.PnlAlrtDelAll.ResumeLayout(False)
        CType(Me.DgvAlrtList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlCaleFrm.ResumeLayout(False)
        Me.PnlCaleNav.ResumeLayout(False)
        Me.PnlCaleMth.ResumeLayout(False)
        Me.PnlEvntFrm.ResumeLayout(False)
        Me.PnlEvntAdd.ResumeLayout(False)
        CType(Me.DgvEvntList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBtnDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBtnEdt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBtnMrk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlFrm.ResumeLayout(False)
        CType(Me.PicAlarmWave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlBox As System.Windows.Forms.Panel
    Friend WithEvents TmrClock As System.Windows.Forms.Timer
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblArlt As System.Windows.Forms.Label
    Friend WithEvents lblCale As System.Windows.Forms.Label
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents PnlCaleFrm As System.Windows.Forms.Panel
    Friend WithEvents PnlCaleMth As System.Windows.Forms.Panel
    Friend WithEvents Day11 As System.Windows.Forms.Label
    Friend WithEvents Day67 As System.Windows.Forms.Label
    Friend WithEvents Day66 As System.Windows.Forms.Label
    Friend WithEvents Day65 As System.Windows.Forms.Label
    Friend WithEvents Day64 As System.Windows.Forms.Label
    Friend WithEvents Day63 As System.Windows.Forms.Label
    Friend WithEvents Day62 As System.Windows.Forms.Label
    Friend WithEvents Day61 As System.Windows.Forms.Label
    Friend WithEvents Day57 As System.Windows.Forms.Label
    Friend WithEvents Day56 As System.Windows.Forms.Label
    Friend WithEvents Day55 As System.Windows.Forms.Label
    Friend WithEvents Day54 As System.Windows.Forms.Label
    Friend WithEvents Day53 As System.Windows.Forms.Label
    Friend WithEvents Day52 As System.Windows.Forms.Label
    Friend WithEvents Day51 As System.Windows.Forms.Label
    Friend WithEvents Day47 As System.Windows.Forms.Label
    Friend WithEvents Day46 As System.Windows.Forms.Label
    Friend WithEvents Day45 As System.Windows.Forms.Label
    Friend WithEvents Day44 As System.Windows.Forms.Label
    Friend WithEvents Day43 As System.Windows.Forms.Label
    Friend WithEvents Day42 As System.Windows.Forms.Label
    Friend WithEvents Day41 As System.Windows.Forms.Label
    Friend WithEvents Day37 As System.Windows.Forms.Label
    Friend WithEvents Day36 As System.Windows.Forms.Label
    Friend WithEvents Day35 As System.Windows.Forms.Label
    Friend WithEvents Day34 As System.Windows.Forms.Label
    Friend WithEvents Day33 As System.Windows.Forms.Label
    Friend WithEvents Day32 As System.Windows.Forms.Label
    Friend WithEvents Day31 As System.Windows.Forms.Label
    Friend WithEvents Day27 As System.Windows.Forms.Label
    Friend WithEvents Day26 As System.Windows.Forms.Label
    Friend WithEvents Day25 As System.Windows.Forms.Label
    Friend WithEvents Day24 As System.Windows.Forms.Label
    Friend WithEvents Day23 As System.Windows.Forms.Label
    Friend WithEvents Day22 As System.Windows.Forms.Label
    Friend WithEvents Day21 As System.Windows.Forms.Label
    Friend WithEvents Day17 As System.Windows.Forms.Label
    Friend WithEvents Day16 As System.Windows.Forms.Label
    Friend WithEvents Day15 As System.Windows.Forms.Label
    Friend WithEvents Day14 As System.Windows.Forms.Label
    Friend WithEvents Day13 As System.Windows.Forms.Label
    Friend WithEvents Day12 As System.Windows.Forms.Label
    Friend WithEvents PnlCaleNav As System.Windows.Forms.Panel
    Friend WithEvents Mth01 As System.Windows.Forms.Label
    Friend WithEvents YrNxt As System.Windows.Forms.Label
    Friend WithEvents YrPrv As System.Windows.Forms.Label
    Friend WithEvents Mth12 As System.Windows.Forms.Label
    Friend WithEvents Mth06 As System.Windows.Forms.Label
    Friend WithEvents Mth11 As System.Windows.Forms.Label
    Friend WithEvents Mth05 As System.Windows.Forms.Label
    Friend WithEvents Mth10 As System.Windows.Forms.Label
    Friend WithEvents Mth04 As System.Windows.Forms.Label
    Friend WithEvents Mth09 As System.Windows.Forms.Label
    Friend WithEvents Mth03 As System.Windows.Forms.Label
    Friend WithEvents Mth08 As System.Windows.Forms.Label
    Friend WithEvents Mth02 As System.Windows.Forms.Label
    Friend WithEvents Mth07 As System.Windows.Forms.Label
    Friend WithEvents TtRemark As System.Windows.Forms.ToolTip
    Friend WithEvents PnlEvntFrm As System.Windows.Forms.Panel
    Friend WithEvents lblEvnt As System.Windows.Forms.Label
    Friend WithEvents lblDock As System.Windows.Forms.Label
    Friend WithEvents lblHelp As System.Windows.Forms.Label
    Friend WithEvents PicBtnDel As System.Windows.Forms.PictureBox
    Friend WithEvents DgvEvntList As System.Windows.Forms.DataGridView
    Friend WithEvents lblExit As System.Windows.Forms.Label
    Friend WithEvents PicBtnEdt As System.Windows.Forms.PictureBox
    Friend WithEvents PnlEvntFnd As System.Windows.Forms.Panel
    Friend WithEvents lblBarEvnt As System.Windows.Forms.Label
    Friend WithEvents PnlEvntAdd As System.Windows.Forms.Panel
    Friend WithEvents lblEvntAdd As System.Windows.Forms.Label
    Friend WithEvents PnlAlrtFrm As System.Windows.Forms.Panel
    Friend WithEvents DgvAlrtList As System.Windows.Forms.DataGridView
    Friend WithEvents PicBtnMrk As System.Windows.Forms.PictureBox
    Friend WithEvents PnlFrm As System.Windows.Forms.Panel
    Friend WithEvents lblBarAlrt As System.Windows.Forms.Label
    Friend WithEvents PnlAlrtDelAll As System.Windows.Forms.Panel
    Friend WithEvents lblAlrtDelAll As System.Windows.Forms.Label
    Friend WithEvents PnlAlrtDelOld As System.Windows.Forms.Panel
    Friend WithEvents lblAlrtDelOld As System.Windows.Forms.Label
    Friend WithEvents PicAlarmWave As System.Windows.Forms.PictureBox
    Friend WithEvents lblRegw As System.Windows.Forms.Label

End Class
