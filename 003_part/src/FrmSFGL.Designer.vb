<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSFGL
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSFGL))
        Me.pnlYE = New System.Windows.Forms.Panel
        Me.btnFind = New System.Windows.Forms.Button
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.dgvYE = New System.Windows.Forms.DataGridView
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.dgvTemp = New System.Windows.Forms.DataGridView
        Me.Toolsf = New System.Windows.Forms.ToolStrip
        Me.tsbSave_P = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbQuit_sf = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.cboSFFS = New System.Windows.Forms.ToolStripComboBox
        Me.txtBQYE = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtYE = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtLSH = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblMonth = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.grbBCJF = New System.Windows.Forms.GroupBox
        Me.pnlJL = New System.Windows.Forms.Panel
        Me.grbQF = New System.Windows.Forms.GroupBox
        Me.dgvQF = New System.Windows.Forms.DataGridView
        Me.grbLCJF = New System.Windows.Forms.GroupBox
        Me.dgvJFJL = New System.Windows.Forms.DataGridView
        Me.pnlXM = New System.Windows.Forms.Panel
        Me.cmsQF = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmBDDJ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmClose_jl = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsJFJL = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmDel = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem
        Me.Toolxm = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.cboLB = New System.Windows.Forms.ToolStripComboBox
        Me.tsbAll = New System.Windows.Forms.ToolStripButton
        Me.tsbClear = New System.Windows.Forms.ToolStripButton
        Me.tsbOK = New System.Windows.Forms.ToolStripButton
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.dgvXM = New System.Windows.Forms.DataGridView
        Me.标识 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.pnlSF = New System.Windows.Forms.Panel
        Me.pnlJFJL = New System.Windows.Forms.Panel
        Me.btnVideo = New System.Windows.Forms.Button
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.txtSS = New System.Windows.Forms.ToolStripTextBox
        Me.tsmClear = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.txtYS = New System.Windows.Forms.ToolStripTextBox
        Me.cboBJ = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmBJQF = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmMS = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmClose_qf = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtBZ = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.mthSXRQ = New System.Windows.Forms.MonthCalendar
        Me.mthJZRQ = New System.Windows.Forms.MonthCalendar
        Me.pnlYE.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvYE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Toolsf.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.grbBCJF.SuspendLayout()
        Me.pnlJL.SuspendLayout()
        Me.grbQF.SuspendLayout()
        CType(Me.dgvQF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbLCJF.SuspendLayout()
        CType(Me.dgvJFJL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlXM.SuspendLayout()
        Me.cmsQF.SuspendLayout()
        Me.cmsInfo.SuspendLayout()
        Me.Toolxm.SuspendLayout()
        CType(Me.dgvXM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSF.SuspendLayout()
        Me.pnlJFJL.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlYE
        '
        Me.pnlYE.Controls.Add(Me.btnFind)
        Me.pnlYE.Controls.Add(Me.txtName)
        Me.pnlYE.Controls.Add(Me.Label4)
        Me.pnlYE.Controls.Add(Me.dgvInfo)
        Me.pnlYE.Controls.Add(Me.dgvYE)
        Me.pnlYE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlYE.Location = New System.Drawing.Point(4, 4)
        Me.pnlYE.Name = "pnlYE"
        Me.pnlYE.Size = New System.Drawing.Size(856, 670)
        Me.pnlYE.TabIndex = 1
        Me.pnlYE.Visible = False
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(494, 15)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(75, 23)
        Me.btnFind.TabIndex = 36
        Me.btnFind.Text = "查询"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(328, 15)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(160, 21)
        Me.txtName.TabIndex = 35
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(259, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "幼儿姓名："
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.AllowUserToDeleteRows = False
        Me.dgvInfo.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.dgvInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvInfo.ContextMenuStrip = Me.cmsInfo
        Me.dgvInfo.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Single
        Me.dgvInfo.Location = New System.Drawing.Point(16, 67)
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.RowTemplate.Height = 23
        Me.dgvInfo.Size = New System.Drawing.Size(820, 578)
        Me.dgvInfo.TabIndex = 14
        '
        'dgvYE
        '
        Me.dgvYE.AllowUserToAddRows = False
        Me.dgvYE.AllowUserToDeleteRows = False
        Me.dgvYE.Location = New System.Drawing.Point(112, 32)
        Me.dgvYE.Name = "dgvYE"
        Me.dgvYE.Size = New System.Drawing.Size(727, 218)
        Me.dgvYE.TabIndex = 17
        '
        'timeInfo
        '
        '
        'dgvTemp
        '
        Me.dgvTemp.AllowUserToAddRows = False
        Me.dgvTemp.AllowUserToDeleteRows = False
        Me.dgvTemp.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.dgvTemp.Location = New System.Drawing.Point(108, 74)
        Me.dgvTemp.Name = "dgvTemp"
        Me.dgvTemp.ReadOnly = True
        Me.dgvTemp.RowTemplate.Height = 23
        Me.dgvTemp.Size = New System.Drawing.Size(77, 46)
        Me.dgvTemp.TabIndex = 6
        '
        'Toolsf
        '
        Me.Toolsf.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave_P, Me.ToolStripSeparator2, Me.tsbQuit_sf, Me.ToolStripLabel1, Me.cboSFFS, Me.ToolStripLabel3, Me.txtSS, Me.ToolStripLabel4, Me.txtYS})
        Me.Toolsf.Location = New System.Drawing.Point(4, 4)
        Me.Toolsf.Name = "Toolsf"
        Me.Toolsf.Size = New System.Drawing.Size(856, 25)
        Me.Toolsf.TabIndex = 0
        '
        'tsbSave_P
        '
        Me.tsbSave_P.Image = CType(resources.GetObject("tsbSave_P.Image"), System.Drawing.Image)
        Me.tsbSave_P.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbSave_P.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave_P.Name = "tsbSave_P"
        Me.tsbSave_P.Size = New System.Drawing.Size(52, 22)
        Me.tsbSave_P.Text = "保存"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbQuit_sf
        '
        Me.tsbQuit_sf.Image = CType(resources.GetObject("tsbQuit_sf.Image"), System.Drawing.Image)
        Me.tsbQuit_sf.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbQuit_sf.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbQuit_sf.Name = "tsbQuit_sf"
        Me.tsbQuit_sf.Size = New System.Drawing.Size(52, 22)
        Me.tsbQuit_sf.Text = "退出"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel1.Text = "支付方式"
        '
        'cboSFFS
        '
        Me.cboSFFS.AutoSize = False
        Me.cboSFFS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSFFS.Name = "cboSFFS"
        Me.cboSFFS.Size = New System.Drawing.Size(120, 23)
        '
        'txtBQYE
        '
        Me.txtBQYE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBQYE.Enabled = False
        Me.txtBQYE.Location = New System.Drawing.Point(330, 296)
        Me.txtBQYE.Name = "txtBQYE"
        Me.txtBQYE.Size = New System.Drawing.Size(65, 21)
        Me.txtBQYE.TabIndex = 252
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(268, 299)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 12)
        Me.Label15.TabIndex = 251
        Me.Label15.Text = "本期余额"
        '
        'txtYE
        '
        Me.txtYE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtYE.Enabled = False
        Me.txtYE.Location = New System.Drawing.Point(87, 296)
        Me.txtYE.Name = "txtYE"
        Me.txtYE.Size = New System.Drawing.Size(77, 21)
        Me.txtYE.TabIndex = 254
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(49, 299)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 253
        Me.Label12.Text = "余额"
        '
        'txtLSH
        '
        Me.txtLSH.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtLSH.Enabled = False
        Me.txtLSH.Location = New System.Drawing.Point(87, 7)
        Me.txtLSH.Name = "txtLSH"
        Me.txtLSH.Size = New System.Drawing.Size(137, 21)
        Me.txtLSH.TabIndex = 250
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(32, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 255
        Me.Label2.Text = "凭证号："
        '
        'lblMonth
        '
        Me.lblMonth.AutoSize = True
        Me.lblMonth.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblMonth.ForeColor = System.Drawing.Color.Red
        Me.lblMonth.Location = New System.Drawing.Point(305, 10)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(71, 12)
        Me.lblMonth.TabIndex = 259
        Me.lblMonth.Text = "        月"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(240, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 256
        Me.Label3.Text = "生成单据："
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.grbBCJF)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(4)
        Me.Panel1.Size = New System.Drawing.Size(864, 678)
        Me.Panel1.TabIndex = 261
        '
        'grbBCJF
        '
        Me.grbBCJF.Controls.Add(Me.pnlJL)
        Me.grbBCJF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbBCJF.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.grbBCJF.Location = New System.Drawing.Point(4, 4)
        Me.grbBCJF.Name = "grbBCJF"
        Me.grbBCJF.Size = New System.Drawing.Size(856, 670)
        Me.grbBCJF.TabIndex = 258
        Me.grbBCJF.TabStop = False
        Me.grbBCJF.Text = "本月缴费"
        '
        'pnlJL
        '
        Me.pnlJL.Controls.Add(Me.grbQF)
        Me.pnlJL.Controls.Add(Me.grbLCJF)
        Me.pnlJL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlJL.Location = New System.Drawing.Point(3, 17)
        Me.pnlJL.Name = "pnlJL"
        Me.pnlJL.Size = New System.Drawing.Size(850, 650)
        Me.pnlJL.TabIndex = 1
        '
        'grbQF
        '
        Me.grbQF.Controls.Add(Me.dgvQF)
        Me.grbQF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbQF.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.grbQF.Location = New System.Drawing.Point(0, 0)
        Me.grbQF.Name = "grbQF"
        Me.grbQF.Size = New System.Drawing.Size(850, 323)
        Me.grbQF.TabIndex = 16
        Me.grbQF.TabStop = False
        Me.grbQF.Text = "欠费"
        '
        'dgvQF
        '
        Me.dgvQF.AllowUserToAddRows = False
        Me.dgvQF.AllowUserToDeleteRows = False
        Me.dgvQF.ContextMenuStrip = Me.cmsQF
        Me.dgvQF.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.dgvQF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvQF.Location = New System.Drawing.Point(3, 17)
        Me.dgvQF.Name = "dgvQF"
        Me.dgvQF.ReadOnly = True
        Me.dgvQF.RowTemplate.Height = 23
        Me.dgvQF.Size = New System.Drawing.Size(844, 303)
        Me.dgvQF.TabIndex = 1
        '
        'grbLCJF
        '
        Me.grbLCJF.Controls.Add(Me.dgvJFJL)
        Me.grbLCJF.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grbLCJF.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.grbLCJF.Location = New System.Drawing.Point(0, 333)
        Me.grbLCJF.Name = "grbLCJF"
        Me.grbLCJF.Size = New System.Drawing.Size(850, 317)
        Me.grbLCJF.TabIndex = 17
        Me.grbLCJF.TabStop = False
        Me.grbLCJF.Text = "缴费记录"
        '
        'dgvJFJL
        '
        Me.dgvJFJL.AllowUserToAddRows = False
        Me.dgvJFJL.AllowUserToDeleteRows = False
        Me.dgvJFJL.ContextMenuStrip = Me.cmsJFJL
        Me.dgvJFJL.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.dgvJFJL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvJFJL.Location = New System.Drawing.Point(3, 17)
        Me.dgvJFJL.Name = "dgvJFJL"
        Me.dgvJFJL.ReadOnly = True
        Me.dgvJFJL.RowTemplate.Height = 23
        Me.dgvJFJL.Size = New System.Drawing.Size(844, 297)
        Me.dgvJFJL.TabIndex = 0
        '
        'pnlXM
        '
        Me.pnlXM.Controls.Add(Me.dgvXM)
        Me.pnlXM.Controls.Add(Me.Toolxm)
        Me.pnlXM.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlXM.Location = New System.Drawing.Point(2, 2)
        Me.pnlXM.Name = "pnlXM"
        Me.pnlXM.Size = New System.Drawing.Size(417, 267)
        Me.pnlXM.TabIndex = 1
        '
        'cmsQF
        '
        Me.cmsQF.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmBJQF, Me.tsmMS, Me.ToolStripMenuItem3, Me.tsmClose_qf})
        Me.cmsQF.Name = "cmsQF"
        Me.cmsQF.Size = New System.Drawing.Size(133, 48)
        '
        'tsmBDDJ
        '
        Me.tsmBDDJ.Name = "tsmBDDJ"
        Me.tsmBDDJ.Size = New System.Drawing.Size(132, 22)
        Me.tsmBDDJ.Text = "补打单据"
        '
        'tsmClose_jl
        '
        Me.tsmClose_jl.Name = "tsmClose_jl"
        Me.tsmClose_jl.Size = New System.Drawing.Size(132, 22)
        Me.tsmClose_jl.Text = "关闭"
        '
        'cmsJFJL
        '
        Me.cmsJFJL.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmBDDJ, Me.tsmClose_jl})
        Me.cmsJFJL.Name = "cmsJFJL"
        Me.cmsJFJL.Size = New System.Drawing.Size(61, 4)
        '
        'cmsInfo
        '
        Me.cmsInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAdd, Me.tsmDel, Me.ToolStripMenuItem2, Me.tsmClear, Me.ToolStripMenuItem1, Me.tsmClose})
        Me.cmsInfo.Name = "cmsInfo"
        Me.cmsInfo.Size = New System.Drawing.Size(205, 76)
        '
        'tsmAdd
        '
        Me.tsmAdd.Image = CType(resources.GetObject("tsmAdd.Image"), System.Drawing.Image)
        Me.tsmAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsmAdd.Name = "tsmAdd"
        Me.tsmAdd.Size = New System.Drawing.Size(204, 22)
        Me.tsmAdd.Text = "幼儿姓名"
        '
        'tsmDel
        '
        Me.tsmDel.Image = CType(resources.GetObject("tsmDel.Image"), System.Drawing.Image)
        Me.tsmDel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsmDel.Name = "tsmDel"
        Me.tsmDel.Size = New System.Drawing.Size(204, 22)
        Me.tsmDel.Text = "余额采集"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(201, 6)
        '
        'tsmClose
        '
        Me.tsmClose.Image = CType(resources.GetObject("tsmClose.Image"), System.Drawing.Image)
        Me.tsmClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsmClose.Name = "tsmClose"
        Me.tsmClose.Size = New System.Drawing.Size(204, 22)
        Me.tsmClose.Text = "关闭"
        '
        'Toolxm
        '
        Me.Toolxm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.cboLB, Me.tsbAll, Me.tsbClear, Me.tsbOK, Me.tsbCancel, Me.ToolStripSeparator1})
        Me.Toolxm.Location = New System.Drawing.Point(2, 2)
        Me.Toolxm.Name = "Toolxm"
        Me.Toolxm.Size = New System.Drawing.Size(413, 25)
        Me.Toolxm.TabIndex = 6
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(68, 22)
        Me.ToolStripLabel2.Text = "收费类别："
        '
        'cboLB
        '
        Me.cboLB.AutoSize = False
        Me.cboLB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLB.Name = "cboLB"
        Me.cboLB.Size = New System.Drawing.Size(80, 23)
        '
        'tsbAll
        '
        Me.tsbAll.Image = CType(resources.GetObject("tsbAll.Image"), System.Drawing.Image)
        Me.tsbAll.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAll.Name = "tsbAll"
        Me.tsbAll.Size = New System.Drawing.Size(52, 22)
        Me.tsbAll.Text = "全选"
        '
        'tsbClear
        '
        Me.tsbClear.Image = CType(resources.GetObject("tsbClear.Image"), System.Drawing.Image)
        Me.tsbClear.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClear.Name = "tsbClear"
        Me.tsbClear.Size = New System.Drawing.Size(52, 22)
        Me.tsbClear.Text = "全清"
        '
        'tsbOK
        '
        Me.tsbOK.Image = CType(resources.GetObject("tsbOK.Image"), System.Drawing.Image)
        Me.tsbOK.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbOK.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbOK.Name = "tsbOK"
        Me.tsbOK.Size = New System.Drawing.Size(52, 22)
        Me.tsbOK.Text = "确定"
        '
        'tsbCancel
        '
        Me.tsbCancel.Image = CType(resources.GetObject("tsbCancel.Image"), System.Drawing.Image)
        Me.tsbCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCancel.Name = "tsbCancel"
        Me.tsbCancel.Size = New System.Drawing.Size(52, 22)
        Me.tsbCancel.Text = "取消"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'dgvXM
        '
        Me.dgvXM.AllowUserToAddRows = False
        Me.dgvXM.AllowUserToDeleteRows = False
        Me.dgvXM.AllowUserToResizeRows = False
        Me.dgvXM.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.dgvXM.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvXM.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.标识})
        Me.dgvXM.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvXM.Location = New System.Drawing.Point(2, 27)
        Me.dgvXM.Name = "dgvXM"
        Me.dgvXM.ReadOnly = True
        Me.dgvXM.RowHeadersVisible = False
        Me.dgvXM.RowTemplate.Height = 23
        Me.dgvXM.Size = New System.Drawing.Size(413, 238)
        Me.dgvXM.TabIndex = 2
        '
        '标识
        '
        Me.标识.HeaderText = "选择"
        Me.标识.Name = "标识"
        Me.标识.ReadOnly = True
        '
        'pnlSF
        '
        Me.pnlSF.Controls.Add(Me.pnlJFJL)
        Me.pnlSF.Controls.Add(Me.pnlXM)
        Me.pnlSF.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlSF.Location = New System.Drawing.Point(529, 3)
        Me.pnlSF.Name = "pnlSF"
        Me.pnlSF.Padding = New System.Windows.Forms.Padding(2)
        Me.pnlSF.Size = New System.Drawing.Size(421, 678)
        Me.pnlSF.TabIndex = 262
        '
        'pnlJFJL
        '
        Me.pnlJFJL.Controls.Add(Me.btnVideo)
        Me.pnlJFJL.Controls.Add(Me.btnClose)
        Me.pnlJFJL.Controls.Add(Me.Panel2)
        Me.pnlJFJL.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlJFJL.Location = New System.Drawing.Point(2, 269)
        Me.pnlJFJL.Name = "pnlJFJL"
        Me.pnlJFJL.Size = New System.Drawing.Size(417, 407)
        Me.pnlJFJL.TabIndex = 2
        '
        'btnVideo
        '
        Me.btnVideo.Location = New System.Drawing.Point(6, 380)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Size = New System.Drawing.Size(75, 23)
        Me.btnVideo.TabIndex = 19
        Me.btnVideo.Text = "视频参数"
        Me.btnVideo.UseVisualStyleBackColor = True
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(68, 22)
        Me.ToolStripLabel3.Text = "姓名搜索："
        '
        'txtSS
        '
        Me.txtSS.Name = "txtSS"
        Me.txtSS.Size = New System.Drawing.Size(80, 25)
        '
        'tsmClear
        '
        Me.tsmClear.Name = "tsmClear"
        Me.tsmClear.Size = New System.Drawing.Size(132, 22)
        Me.tsmClear.Text = "清除余额"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.pnlYE)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(2, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(4)
        Me.Panel3.Size = New System.Drawing.Size(864, 678)
        Me.Panel3.TabIndex = 262
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel4.Text = "幼儿园名"
        '
        'txtYS
        '
        Me.txtYS.Name = "txtYS"
        Me.txtYS.Size = New System.Drawing.Size(80, 25)
        '
        'cboBJ
        '
        Me.cboBJ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBJ.FormattingEnabled = True
        Me.cboBJ.Location = New System.Drawing.Point(87, 38)
        Me.cboBJ.Name = "cboBJ"
        Me.cboBJ.Size = New System.Drawing.Size(137, 20)
        Me.cboBJ.TabIndex = 263
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(44, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 264
        Me.Label1.Text = "班  级"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(301, 380)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 265
        Me.btnClose.Text = "关闭"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(129, 6)
        '
        'tsmBJQF
        '
        Me.tsmBJQF.Name = "tsmBJQF"
        Me.tsmBJQF.Size = New System.Drawing.Size(132, 22)
        Me.tsmBJQF.Text = "标记欠费"
        '
        'tsmMS
        '
        Me.tsmMS.Name = "tsmMS"
        Me.tsmMS.Size = New System.Drawing.Size(132, 22)
        Me.tsmMS.Text = "描述"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(129, 6)
        '
        'tsmClose_qf
        '
        Me.tsmClose_qf.Name = "tsmClose_qf"
        Me.tsmClose_qf.Size = New System.Drawing.Size(132, 22)
        Me.tsmClose_qf.Text = "关闭"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtBZ)
        Me.Panel2.Controls.Add(Me.txtBQYE)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.txtYE)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.cboBJ)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.txtLSH)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.lblMonth)
        Me.Panel2.Controls.Add(Me.mthSXRQ)
        Me.Panel2.Controls.Add(Me.mthJZRQ)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(417, 376)
        Me.Panel2.TabIndex = 258
        '
        'txtBZ
        '
        Me.txtBZ.Enabled = False
        Me.txtBZ.Location = New System.Drawing.Point(7, 322)
        Me.txtBZ.Multiline = True
        Me.txtBZ.Name = "txtBZ"
        Me.txtBZ.Size = New System.Drawing.Size(407, 50)
        Me.txtBZ.TabIndex = 302
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 305)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 301
        Me.Label5.Text = "备  注"
        '
        'mthSXRQ
        '
        Me.mthSXRQ.AllowDrop = True
        Me.mthSXRQ.AnnuallyBoldedDates = New Date(-1) {}
        Me.mthSXRQ.BoldedDates = New Date(-1) {}
        Me.mthSXRQ.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.mthSXRQ.ForeColor = System.Drawing.Color.DarkGreen
        Me.mthSXRQ.Location = New System.Drawing.Point(7, 64)
        Me.mthSXRQ.MaxSelectionCount = 1
        Me.mthSXRQ.MonthlyBoldedDates = New Date(-1) {}
        Me.mthSXRQ.Name = "mthSXRQ"
        Me.mthSXRQ.ShowToday = False
        Me.mthSXRQ.TabIndex = 0
        Me.mthSXRQ.TitleBackColor = System.Drawing.SystemColors.ScrollBar
        Me.mthSXRQ.TitleForeColor = System.Drawing.Color.Blue
        Me.mthSXRQ.TodayDate = New Date(2011, 6, 30, 0, 0, 0, 0)
        '
        'mthJZRQ
        '
        Me.mthJZRQ.AllowDrop = True
        Me.mthJZRQ.AnnuallyBoldedDates = New Date(-1) {}
        Me.mthJZRQ.BoldedDates = New Date(-1) {}
        Me.mthJZRQ.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.mthJZRQ.ForeColor = System.Drawing.Color.DarkGreen
        Me.mthJZRQ.Location = New System.Drawing.Point(212, 64)
        Me.mthJZRQ.MonthlyBoldedDates = New Date(-1) {}
        Me.mthJZRQ.Name = "mthJZRQ"
        Me.mthJZRQ.TabIndex = 0
        Me.mthJZRQ.TitleBackColor = System.Drawing.SystemColors.ScrollBar
        Me.mthJZRQ.TitleForeColor = System.Drawing.Color.Blue
        '
        'FrmSFGL
        '
        Me.ClientSize = New System.Drawing.Size(960, 710)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgvTemp)
        Me.Controls.Add(Me.pnlSF)
        Me.Controls.Add(Me.Toolsf)
        Me.Name = "FrmSFGL"
        Me.Text = "幼儿收费"
        Me.pnlYE.ResumeLayout(False)
        Me.pnlYE.PerformLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvYE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Toolsf.ResumeLayout(False)
        Me.Toolsf.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.grbBCJF.ResumeLayout(False)
        Me.pnlJL.ResumeLayout(False)
        Me.grbQF.ResumeLayout(False)
        CType(Me.dgvQF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbLCJF.ResumeLayout(False)
        CType(Me.dgvJFJL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlXM.ResumeLayout(False)
        Me.pnlXM.PerformLayout()
        Me.cmsQF.ResumeLayout(False)
        Me.cmsInfo.ResumeLayout(False)
        Me.Toolxm.ResumeLayout(False)
        Me.Toolxm.PerformLayout()
        CType(Me.dgvXM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSF.ResumeLayout(False)
        Me.pnlJFJL.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlYE As System.Windows.Forms.Panel
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents dgvYE As System.Windows.Forms.DataGridView
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents dgvTemp As System.Windows.Forms.DataGridView
    Friend WithEvents Toolsf As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbSave_P As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbQuit_sf As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cboSFFS As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents txtBQYE As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtYE As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtLSH As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblMonth As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents grbBCJF As System.Windows.Forms.GroupBox
    Friend WithEvents pnlJL As System.Windows.Forms.Panel
    Friend WithEvents grbQF As System.Windows.Forms.GroupBox
    Friend WithEvents dgvQF As System.Windows.Forms.DataGridView
    Friend WithEvents grbLCJF As System.Windows.Forms.GroupBox
    Friend WithEvents dgvJFJL As System.Windows.Forms.DataGridView
    Friend WithEvents pnlXM As System.Windows.Forms.Panel
    Friend WithEvents cmsQF As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmsJFJL As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmBDDJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClose_jl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolxm As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cboLB As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tsbAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbOK As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dgvXM As System.Windows.Forms.DataGridView
    Friend WithEvents 标识 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents pnlSF As System.Windows.Forms.Panel
    Friend WithEvents pnlJFJL As System.Windows.Forms.Panel
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtSS As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtYS As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents cboBJ As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmBJQF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose_qf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents mthSXRQ As System.Windows.Forms.MonthCalendar
    Friend WithEvents mthJZRQ As System.Windows.Forms.MonthCalendar
End Class
