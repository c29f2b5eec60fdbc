<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmKFSZ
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
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblYK = New System.Windows.Forms.Label
        Me.btnNew = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnDel = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.gboSX = New System.Windows.Forms.GroupBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.txtPY = New System.Windows.Forms.TextBox
        Me.lblPY = New System.Windows.Forms.Label
        Me.txtID = New System.Windows.Forms.TextBox
        Me.lblID = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboSX.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(12, 11)
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Text = "仓库设置"
        '
        'lblYK
        '
        Me.lblYK.Location = New System.Drawing.Point(80, 11)
        Me.lblYK.AutoSize = True
        Me.lblYK.Name = "lblYK"
        Me.lblYK.Text = "双击列表中的仓库可修改"
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(12, 48)
        Me.btnNew.Size = New System.Drawing.Size(75, 23)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Text = "新增"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(417, 48)
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Text = "关闭"
        '
        'btnDel
        '
        Me.btnDel.Location = New System.Drawing.Point(336, 48)
        Me.btnDel.Size = New System.Drawing.Size(75, 23)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Text = "删除"
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(93, 48)
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Text = "修改"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(255, 48)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Text = "取消"
        '
        'gboSX
        '
        Me.gboSX.Controls.Add(Me.lblID)
        Me.gboSX.Controls.Add(Me.txtID)
        Me.gboSX.Controls.Add(Me.lblName)
        Me.gboSX.Controls.Add(Me.txtName)
        Me.gboSX.Controls.Add(Me.lblPY)
        Me.gboSX.Controls.Add(Me.txtPY)
        Me.gboSX.Controls.Add(Me.btnNew)
        Me.gboSX.Controls.Add(Me.btnEdit)
        Me.gboSX.Controls.Add(Me.btnSave)
        Me.gboSX.Controls.Add(Me.btnCancel)
        Me.gboSX.Controls.Add(Me.btnDel)
        Me.gboSX.Controls.Add(Me.btnClose)
        Me.gboSX.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gboSX.Size = New System.Drawing.Size(760, 80)
        Me.gboSX.Name = "gboSX"
        Me.gboSX.Text = "仓库属性"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(174, 48)
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Text = "保存"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(218, 20)
        Me.txtName.Size = New System.Drawing.Size(120, 21)
        Me.txtName.Name = "txtName"
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(178, 23)
        Me.lblName.AutoSize = True
        Me.lblName.Name = "lblName"
        Me.lblName.Text = "名称"
        '
        'txtPY
        '
        Me.txtPY.Location = New System.Drawing.Point(384, 20)
        Me.txtPY.Size = New System.Drawing.Size(120, 21)
        Me.txtPY.Name = "txtPY"
        '
        'lblPY
        '
        Me.lblPY.Location = New System.Drawing.Point(344, 23)
        Me.lblPY.AutoSize = True
        Me.lblPY.Name = "lblPY"
        Me.lblPY.Text = "拼音"
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(52, 20)
        Me.txtID.Size = New System.Drawing.Size(120, 21)
        Me.txtID.Name = "txtID"
        Me.txtID.ReadOnly = True
        '
        'lblID
        '
        Me.lblID.Location = New System.Drawing.Point(12, 23)
        Me.lblID.AutoSize = True
        Me.lblID.Name = "lblID"
        Me.lblID.Text = "编号"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Controls.Add(Me.lblYK)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(760, 40)
        Me.Panel1.Name = "Panel1"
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
        'FrmKFSZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 450)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.gboSX)
        Me.Name = "FrmKFSZ"
        Me.Text = "仓库设置"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboSX.ResumeLayout(False)
        Me.gboSX.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblYK As System.Windows.Forms.Label
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents gboSX As System.Windows.Forms.GroupBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtPY As System.Windows.Forms.TextBox
    Friend WithEvents lblPY As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
End Class
