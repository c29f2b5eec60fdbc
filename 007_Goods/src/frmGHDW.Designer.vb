<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGHDW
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
        Me.gbInfo = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.txtPY = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtID = New System.Windows.Forms.TextBox
        Me.lblPY = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.lblID = New System.Windows.Forms.Label
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton
        Me.tsbDel = New System.Windows.Forms.ToolStripButton
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.txtBZ = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbInfo.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbInfo
        '
        Me.gbInfo.Controls.Add(Me.lblID)
        Me.gbInfo.Controls.Add(Me.txtID)
        Me.gbInfo.Controls.Add(Me.lblName)
        Me.gbInfo.Controls.Add(Me.txtName)
        Me.gbInfo.Controls.Add(Me.lblPY)
        Me.gbInfo.Controls.Add(Me.txtPY)
        Me.gbInfo.Controls.Add(Me.Label2)
        Me.gbInfo.Controls.Add(Me.txtBZ)
        Me.gbInfo.Controls.Add(Me.btnSave)
        Me.gbInfo.Controls.Add(Me.btnClose)
        Me.gbInfo.Controls.Add(Me.Label1)
        Me.gbInfo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbInfo.Size = New System.Drawing.Size(760, 80)
        Me.gbInfo.Name = "gbInfo"
        Me.gbInfo.Text = "供货单位信息"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(520, 51)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "双击列表中的记录可修改"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(439, 48)
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Text = "关闭"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(358, 48)
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Text = "保存"
        '
        'txtPY
        '
        Me.txtPY.Location = New System.Drawing.Point(384, 20)
        Me.txtPY.Size = New System.Drawing.Size(120, 21)
        Me.txtPY.Name = "txtPY"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(218, 20)
        Me.txtName.Size = New System.Drawing.Size(120, 21)
        Me.txtName.Name = "txtName"
        '
        'ToolTip1
        '
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(52, 20)
        Me.txtID.Size = New System.Drawing.Size(120, 21)
        Me.txtID.Name = "txtID"
        Me.txtID.ReadOnly = True
        '
        'lblPY
        '
        Me.lblPY.Location = New System.Drawing.Point(344, 23)
        Me.lblPY.AutoSize = True
        Me.lblPY.Name = "lblPY"
        Me.lblPY.Text = "拼音"
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(178, 23)
        Me.lblName.AutoSize = True
        Me.lblName.Name = "lblName"
        Me.lblName.Text = "名称"
        '
        'lblID
        '
        Me.lblID.Location = New System.Drawing.Point(12, 23)
        Me.lblID.AutoSize = True
        Me.lblID.Name = "lblID"
        Me.lblID.Text = "编号"
        '
        'tsbAdd
        '
        Me.tsbAdd.Name = "tsbAdd"
        Me.tsbAdd.Text = "新增"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAdd, Me.tsbEdit, Me.tsbDel, Me.tsbClose})
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip1.Name = "ToolStrip1"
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
        'StatusStrip1
        '
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusStrip1.Name = "StatusStrip1"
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
        'txtBZ
        '
        Me.txtBZ.Location = New System.Drawing.Point(52, 48)
        Me.txtBZ.Size = New System.Drawing.Size(300, 21)
        Me.txtBZ.Name = "txtBZ"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 51)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "备注"
        '
        'FrmGHDW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 450)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.gbInfo)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "FrmGHDW"
        Me.Text = "供货单位"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbInfo.ResumeLayout(False)
        Me.gbInfo.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gbInfo As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtPY As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents lblPY As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
