<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCreatDb
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.btnBegin = New System.Windows.Forms.Button
        Me.txtServer = New System.Windows.Forms.TextBox
        Me.btnHelp = New System.Windows.Forms.Button
        Me.lblServer = New System.Windows.Forms.Label
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtPwd = New System.Windows.Forms.TextBox
        Me.lblPwd = New System.Windows.Forms.Label
        Me.txtID = New System.Windows.Forms.TextBox
        Me.lblID = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblTitle = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.cboLX = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtIP = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 253)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "进度："
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(70, 250)
        Me.ProgressBar1.Size = New System.Drawing.Size(332, 20)
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'btnBegin
        '
        Me.btnBegin.Location = New System.Drawing.Point(165, 280)
        Me.btnBegin.Size = New System.Drawing.Size(75, 23)
        Me.btnBegin.Name = "btnBegin"
        Me.btnBegin.Text = "开始创建"
        '
        'txtServer
        '
        Me.txtServer.Location = New System.Drawing.Point(100, 25)
        Me.txtServer.Size = New System.Drawing.Size(270, 21)
        Me.txtServer.Name = "txtServer"
        '
        'btnHelp
        '
        Me.btnHelp.Location = New System.Drawing.Point(246, 280)
        Me.btnHelp.Size = New System.Drawing.Size(75, 23)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Text = "帮助"
        '
        'lblServer
        '
        Me.lblServer.Location = New System.Drawing.Point(15, 28)
        Me.lblServer.AutoSize = True
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Text = "服务器："
        '
        'dgvInfo
        '
        Me.dgvInfo.Location = New System.Drawing.Point(12, 315)
        Me.dgvInfo.Size = New System.Drawing.Size(390, 190)
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblServer)
        Me.GroupBox1.Controls.Add(Me.txtServer)
        Me.GroupBox1.Controls.Add(Me.lblID)
        Me.GroupBox1.Controls.Add(Me.txtID)
        Me.GroupBox1.Controls.Add(Me.lblPwd)
        Me.GroupBox1.Controls.Add(Me.txtPwd)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cboLX)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtIP)
        Me.GroupBox1.Size = New System.Drawing.Size(390, 180)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "数据库服务器"
        '
        'txtPwd
        '
        Me.txtPwd.Location = New System.Drawing.Point(100, 85)
        Me.txtPwd.Size = New System.Drawing.Size(270, 21)
        Me.txtPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPwd.Name = "txtPwd"
        '
        'lblPwd
        '
        Me.lblPwd.Location = New System.Drawing.Point(15, 88)
        Me.lblPwd.AutoSize = True
        Me.lblPwd.Name = "lblPwd"
        Me.lblPwd.Text = "密码："
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(100, 55)
        Me.txtID.Size = New System.Drawing.Size(270, 21)
        Me.txtID.Name = "txtID"
        '
        'lblID
        '
        Me.lblID.Location = New System.Drawing.Point(15, 58)
        Me.lblID.AutoSize = True
        Me.lblID.Name = "lblID"
        Me.lblID.Text = "用户名："
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(420, 52)
        Me.Panel1.Name = "Panel1"
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(12, 12)
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Text = "创建数据库"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(327, 280)
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Text = "关闭"
        '
        'cboLX
        '
        Me.cboLX.Location = New System.Drawing.Point(100, 115)
        Me.cboLX.Size = New System.Drawing.Size(170, 21)
        Me.cboLX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLX.Items.AddRange(New Object() {"SQL Server 身份验证", "Windows 身份验证"})
        Me.cboLX.Name = "cboLX"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 118)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "身份验证："
        '
        'txtIP
        '
        Me.txtIP.Location = New System.Drawing.Point(100, 145)
        Me.txtIP.Size = New System.Drawing.Size(270, 21)
        Me.txtIP.Name = "txtIP"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(15, 148)
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "服务器IP："
        '
        'FrmCreatDb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 520)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.btnBegin)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmCreatDb"
        Me.Text = "创建数据库"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnBegin As System.Windows.Forms.Button
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents lblServer As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPwd As System.Windows.Forms.TextBox
    Friend WithEvents lblPwd As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents cboLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtIP As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
