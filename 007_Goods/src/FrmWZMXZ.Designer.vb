<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWZMXZ
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.cboKF = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.chkHZ = New System.Windows.Forms.CheckBox
        Me.btnOut = New System.Windows.Forms.Button
        Me.txtJJ = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtDX = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtCD = New System.Windows.Forms.TextBox
        Me.txtGG = New System.Windows.Forms.TextBox
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnBegin = New System.Windows.Forms.Button
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtYP = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.dgvYP = New System.Windows.Forms.DataGridView
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvYP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboKF
        '
        Me.cboKF.Location = New System.Drawing.Point(52, 36)
        Me.cboKF.Size = New System.Drawing.Size(140, 21)
        Me.cboKF.Name = "cboKF"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.cboKF)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtYP)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.dtpBegin)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.dtpEnd)
        Me.Panel1.Controls.Add(Me.chkHZ)
        Me.Panel1.Controls.Add(Me.btnBegin)
        Me.Panel1.Controls.Add(Me.btnOut)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtName)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtUnit)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtGG)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtCD)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtDX)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.txtJJ)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(900, 124)
        Me.Panel1.Name = "Panel1"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(12, 39)
        Me.Label15.AutoSize = True
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "仓库"
        '
        'chkHZ
        '
        Me.chkHZ.Location = New System.Drawing.Point(688, 36)
        Me.chkHZ.Size = New System.Drawing.Size(60, 21)
        Me.chkHZ.Name = "chkHZ"
        Me.chkHZ.Text = "汇总"
        '
        'btnOut
        '
        Me.btnOut.Location = New System.Drawing.Point(425, 92)
        Me.btnOut.Size = New System.Drawing.Size(75, 23)
        Me.btnOut.Name = "btnOut"
        Me.btnOut.Text = "导出"
        '
        'txtJJ
        '
        Me.txtJJ.Location = New System.Drawing.Point(218, 92)
        Me.txtJJ.Size = New System.Drawing.Size(120, 21)
        Me.txtJJ.Name = "txtJJ"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(178, 95)
        Me.Label14.AutoSize = True
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "进价"
        '
        'txtDX
        '
        Me.txtDX.Location = New System.Drawing.Point(52, 92)
        Me.txtDX.Size = New System.Drawing.Size(120, 21)
        Me.txtDX.Name = "txtDX"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(12, 95)
        Me.Label13.AutoSize = True
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "单价"
        '
        'txtCD
        '
        Me.txtCD.Location = New System.Drawing.Point(550, 64)
        Me.txtCD.Size = New System.Drawing.Size(120, 21)
        Me.txtCD.Name = "txtCD"
        '
        'txtGG
        '
        Me.txtGG.Location = New System.Drawing.Point(384, 64)
        Me.txtGG.Size = New System.Drawing.Size(120, 21)
        Me.txtGG.Name = "txtGG"
        '
        'txtUnit
        '
        Me.txtUnit.Location = New System.Drawing.Point(218, 64)
        Me.txtUnit.Size = New System.Drawing.Size(120, 21)
        Me.txtUnit.Name = "txtUnit"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(52, 64)
        Me.txtName.Size = New System.Drawing.Size(120, 21)
        Me.txtName.Name = "txtName"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(510, 67)
        Me.Label8.AutoSize = True
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "产地"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(344, 67)
        Me.Label7.AutoSize = True
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "规格"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(178, 67)
        Me.Label6.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "单位"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 67)
        Me.Label5.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "名称"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(506, 92)
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Text = "关闭"
        '
        'btnBegin
        '
        Me.btnBegin.Location = New System.Drawing.Point(344, 92)
        Me.btnBegin.Size = New System.Drawing.Size(75, 23)
        Me.btnBegin.Name = "btnBegin"
        Me.btnBegin.Text = "查询"
        '
        'dtpEnd
        '
        Me.dtpEnd.Location = New System.Drawing.Point(552, 36)
        Me.dtpEnd.Size = New System.Drawing.Size(130, 21)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(526, 39)
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "至"
        '
        'dtpBegin
        '
        Me.dtpBegin.Location = New System.Drawing.Point(390, 36)
        Me.dtpBegin.Size = New System.Drawing.Size(130, 21)
        Me.dtpBegin.Name = "dtpBegin"
        Me.dtpBegin.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(364, 39)
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "从"
        '
        'txtYP
        '
        Me.txtYP.Location = New System.Drawing.Point(238, 36)
        Me.txtYP.Size = New System.Drawing.Size(120, 21)
        Me.txtYP.Name = "txtYP"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(198, 39)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "物资"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "物资明细账"
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'dgvYP
        '
        Me.dgvYP.Location = New System.Drawing.Point(374, 36)
        Me.dgvYP.Size = New System.Drawing.Size(400, 200)
        Me.dgvYP.Visible = False
        Me.dgvYP.Name = "dgvYP"
        Me.dgvYP.AllowUserToAddRows = False
        Me.dgvYP.RowTemplate.Height = 23
        '
        'FrmWZMXZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.dgvYP)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmWZMXZ"
        Me.Text = "物资明细账"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvYP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cboKF As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents chkHZ As System.Windows.Forms.CheckBox
    Friend WithEvents btnOut As System.Windows.Forms.Button
    Friend WithEvents txtJJ As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtDX As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtCD As System.Windows.Forms.TextBox
    Friend WithEvents txtGG As System.Windows.Forms.TextBox
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnBegin As System.Windows.Forms.Button
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtYP As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents dgvYP As System.Windows.Forms.DataGridView
End Class
