<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRJGL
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
        Me.pnlRJJL = New System.Windows.Forms.Panel
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.txtInfo = New System.Windows.Forms.TextBox
        Me.pnlInfo = New System.Windows.Forms.Panel
        Me.grbInfo = New System.Windows.Forms.GroupBox
        Me.txtBT = New System.Windows.Forms.TextBox
        Me.lblBT = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.Label98 = New System.Windows.Forms.Label
        Me.txtZW = New System.Windows.Forms.TextBox
        Me.cboSXR = New System.Windows.Forms.ComboBox
        Me.Label154 = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.Label164 = New System.Windows.Forms.Label
        Me.tlsBCJL = New System.Windows.Forms.ToolStrip
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton
        Me.tsbDel = New System.Windows.Forms.ToolStripButton
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.stsZT = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblInfo = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.tsbVideo = New System.Windows.Forms.ToolStripButton
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRJJL.SuspendLayout()
        Me.pnlInfo.SuspendLayout()
        Me.grbInfo.SuspendLayout()
        Me.tlsBCJL.SuspendLayout()
        Me.stsZT.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRJJL
        '
        Me.pnlRJJL.Controls.Add(Me.dgvInfo)
        Me.pnlRJJL.Controls.Add(Me.txtInfo)
        Me.pnlRJJL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRJJL.Name = "pnlRJJL"
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'txtInfo
        '
        Me.txtInfo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.Multiline = True
        Me.txtInfo.ReadOnly = True
        Me.txtInfo.Size = New System.Drawing.Size(537, 120)
        Me.txtInfo.Location = New System.Drawing.Point(0, 400)
        '
        'pnlInfo
        '
        Me.pnlInfo.Controls.Add(Me.grbInfo)
        Me.pnlInfo.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlInfo.Name = "pnlInfo"
        Me.pnlInfo.Size = New System.Drawing.Size(360, 528)
        Me.pnlInfo.Location = New System.Drawing.Point(540, 50)
        '
        'grbInfo
        '
        Me.grbInfo.Controls.Add(Me.lblBT)
        Me.grbInfo.Controls.Add(Me.txtBT)
        Me.grbInfo.Controls.Add(Me.Label154)
        Me.grbInfo.Controls.Add(Me.cboSXR)
        Me.grbInfo.Controls.Add(Me.Label164)
        Me.grbInfo.Controls.Add(Me.dtpDate)
        Me.grbInfo.Controls.Add(Me.Label98)
        Me.grbInfo.Controls.Add(Me.txtZW)
        Me.grbInfo.Controls.Add(Me.btnSave)
        Me.grbInfo.Controls.Add(Me.btnCancel)
        Me.grbInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbInfo.Name = "grbInfo"
        Me.grbInfo.Text = "日记内容"
        '
        'txtBT
        '
        Me.txtBT.Location = New System.Drawing.Point(70, 24)
        Me.txtBT.Size = New System.Drawing.Size(270, 21)
        Me.txtBT.Name = "txtBT"
        '
        'lblBT
        '
        Me.lblBT.Location = New System.Drawing.Point(12, 27)
        Me.lblBT.AutoSize = True
        Me.lblBT.Name = "lblBT"
        Me.lblBT.Text = "标题："
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(265, 425)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Text = "取消"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(184, 425)
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Text = "保存"
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(12, 117)
        Me.Label98.AutoSize = True
        Me.Label98.Name = "Label98"
        Me.Label98.Text = "内容："
        '
        'txtZW
        '
        Me.txtZW.Location = New System.Drawing.Point(70, 114)
        Me.txtZW.Size = New System.Drawing.Size(270, 300)
        Me.txtZW.Name = "txtZW"
        Me.txtZW.Multiline = True
        '
        'cboSXR
        '
        Me.cboSXR.Location = New System.Drawing.Point(70, 54)
        Me.cboSXR.Size = New System.Drawing.Size(120, 20)
        Me.cboSXR.Name = "cboSXR"
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(12, 57)
        Me.Label154.AutoSize = True
        Me.Label154.Name = "Label154"
        Me.Label154.Text = "书写人："
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(70, 84)
        Me.dtpDate.Size = New System.Drawing.Size(150, 21)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label164
        '
        Me.Label164.Location = New System.Drawing.Point(12, 87)
        Me.Label164.AutoSize = True
        Me.Label164.Name = "Label164"
        Me.Label164.Text = "日期："
        '
        'tlsBCJL
        '
        Me.tlsBCJL.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAdd, Me.tsbEdit, Me.tsbDel, Me.tsbSave, Me.ToolStripSeparator1, Me.tsbVideo, Me.tsbClose})
        Me.tlsBCJL.Dock = System.Windows.Forms.DockStyle.Top
        Me.tlsBCJL.Name = "tlsBCJL"
        '
        'tsbAdd
        '
        Me.tsbAdd.Name = "tsbAdd"
        Me.tsbAdd.Text = "添加"
        '
        'tsbEdit
        '
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Text = "修改"
        '
        'tsbDel
        '
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Text = "删除"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'tsbSave
        '
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'timeInfo
        '
        '
        'stsZT
        '
        Me.stsZT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tslZT})
        Me.stsZT.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stsZT.Name = "stsZT"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "状态："
        '
        'tslZT
        '
        Me.tslZT.Name = "tslZT"
        Me.tslZT.Text = "就绪"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblInfo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(900, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(12, 8)
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Text = "校园日记"
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter1.Name = "Splitter1"
        '
        'tsbVideo
        '
        Me.tsbVideo.Name = "tsbVideo"
        Me.tsbVideo.Text = "视频"
        '
        'FrmRJGL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.pnlRJJL)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.pnlInfo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.tlsBCJL)
        Me.Controls.Add(Me.stsZT)
        Me.Name = "FrmRJGL"
        Me.Text = "校园日记"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRJJL.ResumeLayout(False)
        Me.pnlRJJL.PerformLayout()
        Me.pnlInfo.ResumeLayout(False)
        Me.pnlInfo.PerformLayout()
        Me.grbInfo.ResumeLayout(False)
        Me.grbInfo.PerformLayout()
        Me.tlsBCJL.ResumeLayout(False)
        Me.tlsBCJL.PerformLayout()
        Me.stsZT.ResumeLayout(False)
        Me.stsZT.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pnlRJJL As System.Windows.Forms.Panel
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents txtInfo As System.Windows.Forms.TextBox
    Friend WithEvents pnlInfo As System.Windows.Forms.Panel
    Friend WithEvents grbInfo As System.Windows.Forms.GroupBox
    Friend WithEvents txtBT As System.Windows.Forms.TextBox
    Friend WithEvents lblBT As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents txtZW As System.Windows.Forms.TextBox
    Friend WithEvents cboSXR As System.Windows.Forms.ComboBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents tlsBCJL As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
End Class
