<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBQYS
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblZT = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.btnFind = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.cboBJ = New System.Windows.Forms.ComboBox
        Me.chkBJ = New System.Windows.Forms.CheckBox
        Me.chkSum = New System.Windows.Forms.CheckBox
        Me.btnExcel = New System.Windows.Forms.Button
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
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
        Me.lblZT.Text = "应收款查询"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(256, 12)
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Text = "关闭"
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkBJ)
        Me.GroupBox1.Controls.Add(Me.cboBJ)
        Me.GroupBox1.Controls.Add(Me.chkSum)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Size = New System.Drawing.Size(900, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "查询条件"
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'cboBJ
        '
        Me.cboBJ.Location = New System.Drawing.Point(110, 20)
        Me.cboBJ.Size = New System.Drawing.Size(120, 21)
        Me.cboBJ.Name = "cboBJ"
        '
        'chkBJ
        '
        Me.chkBJ.Location = New System.Drawing.Point(12, 20)
        Me.chkBJ.AutoSize = True
        Me.chkBJ.Name = "chkBJ"
        Me.chkBJ.Text = "班级"
        '
        'chkSum
        '
        Me.chkSum.Location = New System.Drawing.Point(238, 20)
        Me.chkSum.AutoSize = True
        Me.chkSum.Name = "chkSum"
        Me.chkSum.Text = "汇总"
        '
        'btnExcel
        '
        Me.btnExcel.Location = New System.Drawing.Point(173, 12)
        Me.btnExcel.Size = New System.Drawing.Size(75, 23)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Text = "导出"
        '
        'FrmBQYS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "FrmBQYS"
        Me.Text = "应收款查询"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblZT As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents cboBJ As System.Windows.Forms.ComboBox
    Friend WithEvents chkBJ As System.Windows.Forms.CheckBox
    Friend WithEvents chkSum As System.Windows.Forms.CheckBox
    Friend WithEvents btnExcel As System.Windows.Forms.Button
End Class
