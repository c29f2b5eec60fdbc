<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWZML
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tsbCopy = New System.Windows.Forms.ToolStripButton
        Me.dgvTemp = New System.Windows.Forms.DataGridView
        Me.tsbPaste = New System.Windows.Forms.ToolStripButton
        Me.tss2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.cboLB_C = New System.Windows.Forms.ComboBox
        Me.tsbDel = New System.Windows.Forms.ToolStripButton
        Me.cmsInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmAll = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmZT = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmDel = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.tslName = New System.Windows.Forms.ToolStripLabel
        Me.tstName = New System.Windows.Forms.ToolStripTextBox
        Me.tsbFind = New System.Windows.Forms.ToolStripButton
        Me.tss1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.tools = New System.Windows.Forms.ToolStrip
        Me.tsbNew = New System.Windows.Forms.ToolStripButton
        Me.cboDW_C = New System.Windows.Forms.ComboBox
        Me.cboTY_C = New System.Windows.Forms.ComboBox
        CType(Me.dgvTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsInfo.SuspendLayout()
        Me.tools.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsbCopy
        '
        Me.tsbCopy.Name = "tsbCopy"
        Me.tsbCopy.Text = "复制"
        '
        'dgvTemp
        '
        Me.dgvTemp.Visible = False
        Me.dgvTemp.Name = "dgvTemp"
        Me.dgvTemp.AllowUserToAddRows = False
        Me.dgvTemp.RowTemplate.Height = 23
        '
        'tsbPaste
        '
        Me.tsbPaste.Name = "tsbPaste"
        Me.tsbPaste.Text = "粘贴"
        '
        'tss2
        '
        Me.tss2.Name = "tss2"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'cboLB_C
        '
        Me.cboLB_C.Location = New System.Drawing.Point(12, 12)
        Me.cboLB_C.Size = New System.Drawing.Size(120, 21)
        Me.cboLB_C.Name = "cboLB_C"
        Me.cboLB_C.Visible = False
        '
        'tsbDel
        '
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Text = "删除"
        '
        'cmsInfo
        '
        Me.cmsInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAll, Me.tsmCopy, Me.tsmZT, Me.ToolStripMenuItem3, Me.tsmSave, Me.tsmDel, Me.ToolStripMenuItem2, Me.tsmClose})
        Me.cmsInfo.Name = "cmsInfo"
        '
        'tsmAll
        '
        Me.tsmAll.Name = "tsmAll"
        Me.tsmAll.Text = "全部"
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Text = "复制"
        '
        'tsmZT
        '
        Me.tsmZT.Name = "tsmZT"
        Me.tsmZT.Text = "粘贴"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        '
        'tsmSave
        '
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.Text = "保存"
        '
        'tsmDel
        '
        Me.tsmDel.Name = "tsmDel"
        Me.tsmDel.Text = "删除"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'tsmClose
        '
        Me.tsmClose.Name = "tsmClose"
        Me.tsmClose.Text = "关闭"
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = True
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo.ContextMenuStrip = Me.cmsInfo
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'tslName
        '
        Me.tslName.Name = "tslName"
        Me.tslName.Text = "名称/拼音"
        '
        'tstName
        '
        Me.tstName.Name = "tstName"
        Me.tstName.Size = New System.Drawing.Size(120, 25)
        Me.tstName.TextBox.MinimumSize = New System.Drawing.Size(120, 0)
        '
        'tsbFind
        '
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Text = "查询"
        '
        'tss1
        '
        Me.tss1.Name = "tss1"
        '
        'tsbSave
        '
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        '
        'tools
        '
        Me.tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslName, Me.tstName, Me.tsbFind, Me.tss1, Me.tsbNew, Me.tsbSave, Me.tsbDel, Me.tsbCopy, Me.tsbPaste, Me.tss2, Me.ToolStripSeparator1, Me.tsbClose})
        Me.tools.Dock = System.Windows.Forms.DockStyle.Top
        Me.tools.Name = "tools"
        '
        'tsbNew
        '
        Me.tsbNew.Name = "tsbNew"
        Me.tsbNew.Text = "新建"
        '
        'cboDW_C
        '
        Me.cboDW_C.Location = New System.Drawing.Point(140, 12)
        Me.cboDW_C.Size = New System.Drawing.Size(120, 21)
        Me.cboDW_C.Name = "cboDW_C"
        Me.cboDW_C.Visible = False
        '
        'cboTY_C
        '
        Me.cboTY_C.Location = New System.Drawing.Point(268, 12)
        Me.cboTY_C.Size = New System.Drawing.Size(120, 21)
        Me.cboTY_C.Name = "cboTY_C"
        Me.cboTY_C.Visible = False
        '
        'FrmWZML
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.dgvTemp)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.cboTY_C)
        Me.Controls.Add(Me.cboDW_C)
        Me.Controls.Add(Me.tools)
        Me.Controls.Add(Me.cboLB_C)
        Me.Name = "FrmWZML"
        Me.Text = "物资目录"
        CType(Me.dgvTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsInfo.ResumeLayout(False)
        Me.cmsInfo.PerformLayout()
        Me.tools.ResumeLayout(False)
        Me.tools.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvTemp As System.Windows.Forms.DataGridView
    Friend WithEvents tsbPaste As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cboLB_C As System.Windows.Forms.ComboBox
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmZT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents cboDW_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboTY_C As System.Windows.Forms.ComboBox
End Class
