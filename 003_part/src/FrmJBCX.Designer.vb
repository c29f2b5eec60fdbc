<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJBCX
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.stsZT = New System.Windows.Forms.StatusStrip
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker
        Me.btnAll = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnCopy = New System.Windows.Forms.Button
        Me.btnFind = New System.Windows.Forms.Button
        Me.txtXM = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rdbXM = New System.Windows.Forms.RadioButton
        Me.cboNJ = New System.Windows.Forms.ComboBox
        Me.rdbNJ = New System.Windows.Forms.RadioButton
        Me.cboBJ = New System.Windows.Forms.ComboBox
        Me.rdbBJ = New System.Windows.Forms.RadioButton
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.stsZT.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "状态："
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(900, 52)
        Me.Panel1.Name = "Panel1"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "幼儿缴费查询"
        '
        'stsZT
        '
        Me.stsZT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tslZT})
        Me.stsZT.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stsZT.Name = "stsZT"
        '
        'tslZT
        '
        Me.tslZT.Name = "tslZT"
        Me.tslZT.Text = "就绪"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(218, 45)
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "结束日期："
        '
        'dtpEnd
        '
        Me.dtpEnd.Location = New System.Drawing.Point(296, 42)
        Me.dtpEnd.Size = New System.Drawing.Size(120, 21)
        Me.dtpEnd.Name = "dtpEnd"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "开始日期："
        '
        'dtpBegin
        '
        Me.dtpBegin.Location = New System.Drawing.Point(90, 42)
        Me.dtpBegin.Size = New System.Drawing.Size(120, 21)
        Me.dtpBegin.Name = "dtpBegin"
        '
        'btnAll
        '
        Me.btnAll.Location = New System.Drawing.Point(507, 42)
        Me.btnAll.Size = New System.Drawing.Size(75, 23)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.Text = "全部"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(673, 42)
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Text = "关闭"
        '
        'btnCopy
        '
        Me.btnCopy.Location = New System.Drawing.Point(590, 42)
        Me.btnCopy.Size = New System.Drawing.Size(75, 23)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Text = "复制"
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(424, 42)
        Me.btnFind.Size = New System.Drawing.Size(75, 23)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Text = "查询"
        '
        'txtXM
        '
        Me.txtXM.Location = New System.Drawing.Point(562, 12)
        Me.txtXM.Size = New System.Drawing.Size(120, 21)
        Me.txtXM.Name = "txtXM"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rdbBJ)
        Me.Panel2.Controls.Add(Me.cboBJ)
        Me.Panel2.Controls.Add(Me.rdbNJ)
        Me.Panel2.Controls.Add(Me.cboNJ)
        Me.Panel2.Controls.Add(Me.rdbXM)
        Me.Panel2.Controls.Add(Me.txtXM)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.dtpBegin)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.dtpEnd)
        Me.Panel2.Controls.Add(Me.btnFind)
        Me.Panel2.Controls.Add(Me.btnAll)
        Me.Panel2.Controls.Add(Me.btnCopy)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Size = New System.Drawing.Size(900, 82)
        Me.Panel2.Name = "Panel2"
        '
        'rdbXM
        '
        Me.rdbXM.Location = New System.Drawing.Point(464, 12)
        Me.rdbXM.AutoSize = True
        Me.rdbXM.Name = "rdbXM"
        Me.rdbXM.Text = "姓名"
        '
        'cboNJ
        '
        Me.cboNJ.Location = New System.Drawing.Point(336, 12)
        Me.cboNJ.Size = New System.Drawing.Size(120, 21)
        Me.cboNJ.Name = "cboNJ"
        '
        'rdbNJ
        '
        Me.rdbNJ.Location = New System.Drawing.Point(238, 12)
        Me.rdbNJ.AutoSize = True
        Me.rdbNJ.Name = "rdbNJ"
        Me.rdbNJ.Text = "学年"
        '
        'cboBJ
        '
        Me.cboBJ.Location = New System.Drawing.Point(110, 12)
        Me.cboBJ.Size = New System.Drawing.Size(120, 21)
        Me.cboBJ.Name = "cboBJ"
        '
        'rdbBJ
        '
        Me.rdbBJ.Location = New System.Drawing.Point(12, 12)
        Me.rdbBJ.AutoSize = True
        Me.rdbBJ.Name = "rdbBJ"
        Me.rdbBJ.Text = "班级"
        '
        'FrmJBCX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.stsZT)
        Me.Name = "FrmJBCX"
        Me.Text = "缴费查询"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.stsZT.ResumeLayout(False)
        Me.stsZT.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnAll As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rdbXM As System.Windows.Forms.RadioButton
    Friend WithEvents cboNJ As System.Windows.Forms.ComboBox
    Friend WithEvents rdbNJ As System.Windows.Forms.RadioButton
    Friend WithEvents cboBJ As System.Windows.Forms.ComboBox
    Friend WithEvents rdbBJ As System.Windows.Forms.RadioButton
End Class
