<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWZCK
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbClear = New System.Windows.Forms.ToolStripButton
        Me.tsbDel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbSaveP = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.tsbPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.TsbOut = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslSum = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.tslJJ = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslSJ = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslCE = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboLB = New System.Windows.Forms.ComboBox
        Me.txtKC = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtID = New System.Windows.Forms.TextBox
        Me.lblID = New System.Windows.Forms.Label
        Me.txtBZ = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblUnitQY = New System.Windows.Forms.Label
        Me.txtLYDW = New System.Windows.Forms.TextBox
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.lblDate = New System.Windows.Forms.Label
        Me.dgvName = New System.Windows.Forms.DataGridView
        Me.dgvYP = New System.Windows.Forms.DataGridView
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.txtSJ = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblPrice = New System.Windows.Forms.Label
        Me.txtNum = New System.Windows.Forms.TextBox
        Me.txtPH = New System.Windows.Forms.TextBox
        Me.lblNum = New System.Windows.Forms.Label
        Me.lblPH = New System.Windows.Forms.Label
        Me.cboLX = New System.Windows.Forms.ComboBox
        Me.chkXS = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtCD = New System.Windows.Forms.TextBox
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.txtGG = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtPY = New System.Windows.Forms.TextBox
        Me.lblCD = New System.Windows.Forms.Label
        Me.lblUnit = New System.Windows.Forms.Label
        Me.lblGG = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cboKF = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.NudLL = New System.Windows.Forms.NumericUpDown
        Me.chkSJ = New System.Windows.Forms.CheckBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        CType(Me.dgvName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvYP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudLL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripStatusLabel9
        '
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Text = "进价金额："
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbClear, Me.tsbDel, Me.ToolStripSeparator3, Me.tsbSaveP, Me.ToolStripSeparator1, Me.tsbSave, Me.tsbPrint, Me.ToolStripSeparator4, Me.TsbOut, Me.ToolStripSeparator2, Me.tsbClose})
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'tsbClear
        '
        Me.tsbClear.Name = "tsbClear"
        Me.tsbClear.Text = "清空"
        '
        'tsbDel
        '
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Text = "删除"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'tsbSaveP
        '
        Me.tsbSaveP.Name = "tsbSaveP"
        Me.tsbSaveP.Text = "保存并打印"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tsbSave
        '
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        '
        'tsbPrint
        '
        Me.tsbPrint.Name = "tsbPrint"
        Me.tsbPrint.Text = "打印"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'TsbOut
        '
        Me.TsbOut.Name = "TsbOut"
        Me.TsbOut.Text = "导出"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "合计金额："
        '
        'tslSum
        '
        Me.tslSum.Name = "tslSum"
        Me.tslSum.Text = "0.00"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(106, 79)
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "加价率%"
        '
        'tslJJ
        '
        Me.tslJJ.Name = "tslJJ"
        Me.tslJJ.Text = "0.00"
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Text = "售价金额："
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tslSum, Me.ToolStripStatusLabel9, Me.tslJJ, Me.ToolStripStatusLabel8, Me.tslSJ, Me.ToolStripStatusLabel5, Me.tslCE, Me.ToolStripStatusLabel4})
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Text = "差额："
        '
        'tslSJ
        '
        Me.tslSJ.Name = "tslSJ"
        Me.tslSJ.Text = "0.00"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Text = " "
        '
        'tslCE
        '
        Me.tslCE.Name = "tslCE"
        Me.tslCE.Text = "0.00"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(198, 23)
        Me.Label5.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "类别"
        '
        'cboLB
        '
        Me.cboLB.Location = New System.Drawing.Point(238, 20)
        Me.cboLB.Size = New System.Drawing.Size(140, 21)
        Me.cboLB.Name = "cboLB"
        '
        'txtKC
        '
        Me.txtKC.Location = New System.Drawing.Point(218, 48)
        Me.txtKC.Size = New System.Drawing.Size(80, 21)
        Me.txtKC.Name = "txtKC"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(178, 51)
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "库存"
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(570, 20)
        Me.txtID.Size = New System.Drawing.Size(120, 21)
        Me.txtID.Name = "txtID"
        '
        'lblID
        '
        Me.lblID.Location = New System.Drawing.Point(530, 23)
        Me.lblID.AutoSize = True
        Me.lblID.Name = "lblID"
        Me.lblID.Text = "单号"
        '
        'txtBZ
        '
        Me.txtBZ.Location = New System.Drawing.Point(422, 48)
        Me.txtBZ.Size = New System.Drawing.Size(120, 21)
        Me.txtBZ.Name = "txtBZ"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(382, 51)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "备注"
        '
        'lblUnitQY
        '
        Me.lblUnitQY.Location = New System.Drawing.Point(188, 51)
        Me.lblUnitQY.AutoSize = True
        Me.lblUnitQY.Name = "lblUnitQY"
        Me.lblUnitQY.Text = "领用单位"
        '
        'txtLYDW
        '
        Me.txtLYDW.Location = New System.Drawing.Point(256, 48)
        Me.txtLYDW.Size = New System.Drawing.Size(120, 21)
        Me.txtLYDW.Name = "txtLYDW"
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(52, 48)
        Me.dtpDate.Size = New System.Drawing.Size(130, 21)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(12, 51)
        Me.lblDate.AutoSize = True
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Text = "日期"
        '
        'dgvName
        '
        Me.dgvName.Location = New System.Drawing.Point(424, 100)
        Me.dgvName.Size = New System.Drawing.Size(300, 200)
        Me.dgvName.Visible = False
        Me.dgvName.Name = "dgvName"
        Me.dgvName.AllowUserToAddRows = False
        Me.dgvName.RowTemplate.Height = 23
        '
        'dgvYP
        '
        Me.dgvYP.Location = New System.Drawing.Point(12, 160)
        Me.dgvYP.Size = New System.Drawing.Size(500, 200)
        Me.dgvYP.Visible = False
        Me.dgvYP.Name = "dgvYP"
        Me.dgvYP.AllowUserToAddRows = False
        Me.dgvYP.RowTemplate.Height = 23
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'txtSJ
        '
        Me.txtSJ.Location = New System.Drawing.Point(580, 48)
        Me.txtSJ.Size = New System.Drawing.Size(120, 21)
        Me.txtSJ.Name = "txtSJ"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(540, 51)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "售价"
        '
        'lblPrice
        '
        Me.lblPrice.Location = New System.Drawing.Point(430, 51)
        Me.lblPrice.AutoSize = True
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Text = "单价：0.00"
        '
        'txtNum
        '
        Me.txtNum.Location = New System.Drawing.Point(344, 48)
        Me.txtNum.Size = New System.Drawing.Size(80, 21)
        Me.txtNum.Name = "txtNum"
        '
        'txtPH
        '
        Me.txtPH.Location = New System.Drawing.Point(52, 48)
        Me.txtPH.Size = New System.Drawing.Size(120, 21)
        Me.txtPH.Name = "txtPH"
        '
        'lblNum
        '
        Me.lblNum.Location = New System.Drawing.Point(304, 51)
        Me.lblNum.AutoSize = True
        Me.lblNum.Name = "lblNum"
        Me.lblNum.Text = "数量"
        '
        'lblPH
        '
        Me.lblPH.Location = New System.Drawing.Point(12, 51)
        Me.lblPH.AutoSize = True
        Me.lblPH.Name = "lblPH"
        Me.lblPH.Text = "批号"
        '
        'cboLX
        '
        Me.cboLX.Location = New System.Drawing.Point(384, 20)
        Me.cboLX.Size = New System.Drawing.Size(140, 21)
        Me.cboLX.Name = "cboLX"
        '
        'chkXS
        '
        Me.chkXS.Location = New System.Drawing.Point(548, 48)
        Me.chkXS.Size = New System.Drawing.Size(102, 21)
        Me.chkXS.Name = "chkXS"
        Me.chkXS.Text = "显示零库存"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(900, 188)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtPY)
        Me.GroupBox2.Controls.Add(Me.lblName)
        Me.GroupBox2.Controls.Add(Me.txtName)
        Me.GroupBox2.Controls.Add(Me.lblGG)
        Me.GroupBox2.Controls.Add(Me.txtGG)
        Me.GroupBox2.Controls.Add(Me.lblUnit)
        Me.GroupBox2.Controls.Add(Me.txtUnit)
        Me.GroupBox2.Controls.Add(Me.lblCD)
        Me.GroupBox2.Controls.Add(Me.txtCD)
        Me.GroupBox2.Controls.Add(Me.lblPH)
        Me.GroupBox2.Controls.Add(Me.txtPH)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtKC)
        Me.GroupBox2.Controls.Add(Me.lblNum)
        Me.GroupBox2.Controls.Add(Me.txtNum)
        Me.GroupBox2.Controls.Add(Me.lblPrice)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtSJ)
        Me.GroupBox2.Controls.Add(Me.chkSJ)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.NudLL)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Size = New System.Drawing.Size(900, 108)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Text = "物资"
        '
        'txtCD
        '
        Me.txtCD.Location = New System.Drawing.Point(576, 20)
        Me.txtCD.Size = New System.Drawing.Size(120, 21)
        Me.txtCD.Name = "txtCD"
        '
        'txtUnit
        '
        Me.txtUnit.Location = New System.Drawing.Point(470, 20)
        Me.txtUnit.Size = New System.Drawing.Size(60, 21)
        Me.txtUnit.Name = "txtUnit"
        '
        'txtGG
        '
        Me.txtGG.Location = New System.Drawing.Point(304, 20)
        Me.txtGG.Size = New System.Drawing.Size(120, 21)
        Me.txtGG.Name = "txtGG"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(138, 20)
        Me.txtName.Size = New System.Drawing.Size(120, 21)
        Me.txtName.Name = "txtName"
        '
        'txtPY
        '
        Me.txtPY.Location = New System.Drawing.Point(12, 20)
        Me.txtPY.Size = New System.Drawing.Size(80, 21)
        Me.txtPY.Name = "txtPY"
        '
        'lblCD
        '
        Me.lblCD.Location = New System.Drawing.Point(536, 23)
        Me.lblCD.AutoSize = True
        Me.lblCD.Name = "lblCD"
        Me.lblCD.Text = "产地"
        '
        'lblUnit
        '
        Me.lblUnit.Location = New System.Drawing.Point(430, 23)
        Me.lblUnit.AutoSize = True
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Text = "单位"
        '
        'lblGG
        '
        Me.lblGG.Location = New System.Drawing.Point(264, 23)
        Me.lblGG.AutoSize = True
        Me.lblGG.Name = "lblGG"
        Me.lblGG.Text = "规格"
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(98, 23)
        Me.lblName.AutoSize = True
        Me.lblName.Name = "lblName"
        Me.lblName.Text = "名称"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cboKF)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cboLB)
        Me.GroupBox1.Controls.Add(Me.cboLX)
        Me.GroupBox1.Controls.Add(Me.lblID)
        Me.GroupBox1.Controls.Add(Me.txtID)
        Me.GroupBox1.Controls.Add(Me.lblDate)
        Me.GroupBox1.Controls.Add(Me.dtpDate)
        Me.GroupBox1.Controls.Add(Me.lblUnitQY)
        Me.GroupBox1.Controls.Add(Me.txtLYDW)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtBZ)
        Me.GroupBox1.Controls.Add(Me.chkXS)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Size = New System.Drawing.Size(900, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "出库单"
        '
        'cboKF
        '
        Me.cboKF.Location = New System.Drawing.Point(52, 20)
        Me.cboKF.Size = New System.Drawing.Size(140, 21)
        Me.cboKF.Name = "cboKF"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 23)
        Me.Label6.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "仓库"
        '
        'NudLL
        '
        Me.NudLL.Location = New System.Drawing.Point(174, 76)
        Me.NudLL.Size = New System.Drawing.Size(80, 21)
        Me.NudLL.Name = "NudLL"
        '
        'chkSJ
        '
        Me.chkSJ.Location = New System.Drawing.Point(12, 76)
        Me.chkSJ.Size = New System.Drawing.Size(88, 21)
        Me.chkSJ.Name = "chkSJ"
        Me.chkSJ.Text = "按加价率"
        '
        'SaveFileDialog1
        '
        '
        'FrmWZCK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.dgvName)
        Me.Controls.Add(Me.dgvYP)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FrmWZCK"
        Me.Text = "物资出库"
        CType(Me.dgvName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvYP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudLL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStripStatusLabel9 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSaveP As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TsbOut As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslSum As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tslJJ As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslSJ As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslCE As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboLB As System.Windows.Forms.ComboBox
    Friend WithEvents txtKC As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblUnitQY As System.Windows.Forms.Label
    Friend WithEvents txtLYDW As System.Windows.Forms.TextBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents dgvName As System.Windows.Forms.DataGridView
    Friend WithEvents dgvYP As System.Windows.Forms.DataGridView
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents txtSJ As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents txtNum As System.Windows.Forms.TextBox
    Friend WithEvents txtPH As System.Windows.Forms.TextBox
    Friend WithEvents lblNum As System.Windows.Forms.Label
    Friend WithEvents lblPH As System.Windows.Forms.Label
    Friend WithEvents cboLX As System.Windows.Forms.ComboBox
    Friend WithEvents chkXS As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCD As System.Windows.Forms.TextBox
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtGG As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtPY As System.Windows.Forms.TextBox
    Friend WithEvents lblCD As System.Windows.Forms.Label
    Friend WithEvents lblUnit As System.Windows.Forms.Label
    Friend WithEvents lblGG As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboKF As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NudLL As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkSJ As System.Windows.Forms.CheckBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
