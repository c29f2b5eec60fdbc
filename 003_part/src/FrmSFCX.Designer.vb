<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSFCX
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

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblZT = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.btnFind = New System.Windows.Forms.Button
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.btnClose = New System.Windows.Forms.Button
        Me.chkCZY = New System.Windows.Forms.CheckBox
        Me.cboCZY = New System.Windows.Forms.ComboBox
        Me.cboBJ = New System.Windows.Forms.ComboBox
        Me.chkAll = New System.Windows.Forms.CheckBox
        Me.btnExcel = New System.Windows.Forms.Button
        Me.txtXM = New System.Windows.Forms.TextBox
        Me.lblXM = New System.Windows.Forms.Label
        Me.dgvXM = New System.Windows.Forms.DataGridView
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvXM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblZT)
        Me.Panel2.Controls.Add(Me.btnFind)
        Me.Panel2.Controls.Add(Me.btnExcel)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Size = New System.Drawing.Size(900, 52)
        Me.Panel2.Name = "Panel2"
        '
        'lblZT
        '
        Me.lblZT.Location = New System.Drawing.Point(12, 15)
        Me.lblZT.AutoSize = True
        Me.lblZT.Name = "lblZT"
        Me.lblZT.Text = "收费明细查询"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.dtpBegin)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.dtpEnd)
        Me.GroupBox1.Controls.Add(Me.chkAll)
        Me.GroupBox1.Controls.Add(Me.cboBJ)
        Me.GroupBox1.Controls.Add(Me.chkCZY)
        Me.GroupBox1.Controls.Add(Me.cboCZY)
        Me.GroupBox1.Controls.Add(Me.lblXM)
        Me.GroupBox1.Controls.Add(Me.txtXM)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Size = New System.Drawing.Size(900, 84)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "查询条件"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(90, 12)
        Me.btnFind.Size = New System.Drawing.Size(75, 23)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Text = "查询"
        '
        'dtpEnd
        '
        Me.dtpEnd.Location = New System.Drawing.Point(296, 20)
        Me.dtpEnd.Size = New System.Drawing.Size(120, 21)
        Me.dtpEnd.Name = "dtpEnd"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(218, 23)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "结束日期"
        '
        'dtpBegin
        '
        Me.dtpBegin.Location = New System.Drawing.Point(90, 20)
        Me.dtpBegin.Size = New System.Drawing.Size(120, 21)
        Me.dtpBegin.Name = "dtpBegin"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 23)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "开始日期"
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(256, 12)
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Text = "关闭"
        '
        'chkCZY
        '
        Me.chkCZY.Location = New System.Drawing.Point(238, 50)
        Me.chkCZY.AutoSize = True
        Me.chkCZY.Name = "chkCZY"
        Me.chkCZY.Text = "操作员"
        '
        'cboCZY
        '
        Me.cboCZY.Location = New System.Drawing.Point(336, 50)
        Me.cboCZY.Size = New System.Drawing.Size(120, 21)
        Me.cboCZY.Name = "cboCZY"
        '
        'cboBJ
        '
        Me.cboBJ.Location = New System.Drawing.Point(110, 50)
        Me.cboBJ.Size = New System.Drawing.Size(120, 21)
        Me.cboBJ.Name = "cboBJ"
        '
        'chkAll
        '
        Me.chkAll.Location = New System.Drawing.Point(12, 50)
        Me.chkAll.AutoSize = True
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Text = "全部班级"
        '
        'btnExcel
        '
        Me.btnExcel.Location = New System.Drawing.Point(173, 12)
        Me.btnExcel.Size = New System.Drawing.Size(75, 23)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Text = "导出"
        '
        'txtXM
        '
        Me.txtXM.Location = New System.Drawing.Point(542, 50)
        Me.txtXM.Size = New System.Drawing.Size(120, 21)
        Me.txtXM.Name = "txtXM"
        '
        'lblXM
        '
        Me.lblXM.Location = New System.Drawing.Point(464, 53)
        Me.lblXM.AutoSize = True
        Me.lblXM.Name = "lblXM"
        Me.lblXM.Text = "姓名"
        '
        'dgvXM
        '
        Me.dgvXM.Location = New System.Drawing.Point(542, 124)
        Me.dgvXM.Size = New System.Drawing.Size(240, 150)
        Me.dgvXM.Visible = False
        Me.dgvXM.Name = "dgvXM"
        Me.dgvXM.AllowUserToAddRows = False
        Me.dgvXM.RowTemplate.Height = 23
        '
        'FrmSFCX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.dgvXM)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "FrmSFCX"
        Me.Text = "收费明细查询"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvXM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblZT As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents chkCZY As System.Windows.Forms.CheckBox
    Friend WithEvents cboCZY As System.Windows.Forms.ComboBox
    Friend WithEvents cboBJ As System.Windows.Forms.ComboBox
    Friend WithEvents chkAll As System.Windows.Forms.CheckBox
    Friend WithEvents btnExcel As System.Windows.Forms.Button
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents lblXM As System.Windows.Forms.Label
    Friend WithEvents dgvXM As System.Windows.Forms.DataGridView

End Class
