<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDataSet
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.cboLX = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPwd = New System.Windows.Forms.TextBox
        Me.lblPwd = New System.Windows.Forms.Label
        Me.txtUser = New System.Windows.Forms.TextBox
        Me.lblUser = New System.Windows.Forms.Label
        Me.txtDbName = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.btnTest = New System.Windows.Forms.Button
        Me.txtServer = New System.Windows.Forms.TextBox
        Me.lblServer = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.txtComputer = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtIP = New System.Windows.Forms.TextBox
        Me.lblIP = New System.Windows.Forms.Label
        Me.lblComputer = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnCreat = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboLX
        '
        Me.cboLX.Location = New System.Drawing.Point(100, 145)
        Me.cboLX.Size = New System.Drawing.Size(170, 21)
        Me.cboLX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLX.Items.AddRange(New Object() {"SQL Server 身份验证", "Windows 身份验证"})
        Me.cboLX.Name = "cboLX"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblServer)
        Me.GroupBox1.Controls.Add(Me.txtServer)
        Me.GroupBox1.Controls.Add(Me.lblName)
        Me.GroupBox1.Controls.Add(Me.txtDbName)
        Me.GroupBox1.Controls.Add(Me.lblUser)
        Me.GroupBox1.Controls.Add(Me.txtUser)
        Me.GroupBox1.Controls.Add(Me.lblPwd)
        Me.GroupBox1.Controls.Add(Me.txtPwd)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cboLX)
        Me.GroupBox1.Controls.Add(Me.btnTest)
        Me.GroupBox1.Size = New System.Drawing.Size(390, 190)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "数据库服务器"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 148)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "身份验证："
        '
        'txtPwd
        '
        Me.txtPwd.Location = New System.Drawing.Point(100, 115)
        Me.txtPwd.Size = New System.Drawing.Size(270, 21)
        Me.txtPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPwd.Name = "txtPwd"
        '
        'lblPwd
        '
        Me.lblPwd.Location = New System.Drawing.Point(15, 118)
        Me.lblPwd.AutoSize = True
        Me.lblPwd.Name = "lblPwd"
        Me.lblPwd.Text = "密码："
        '
        'txtUser
        '
        Me.txtUser.Location = New System.Drawing.Point(100, 85)
        Me.txtUser.Size = New System.Drawing.Size(270, 21)
        Me.txtUser.Name = "txtUser"
        '
        'lblUser
        '
        Me.lblUser.Location = New System.Drawing.Point(15, 88)
        Me.lblUser.AutoSize = True
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Text = "用户名："
        '
        'txtDbName
        '
        Me.txtDbName.Location = New System.Drawing.Point(100, 55)
        Me.txtDbName.Size = New System.Drawing.Size(270, 21)
        Me.txtDbName.Name = "txtDbName"
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(15, 58)
        Me.lblName.AutoSize = True
        Me.lblName.Name = "lblName"
        Me.lblName.Text = "数据库："
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(285, 144)
        Me.btnTest.Size = New System.Drawing.Size(90, 23)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Text = "测试连接"
        '
        'txtServer
        '
        Me.txtServer.Location = New System.Drawing.Point(100, 25)
        Me.txtServer.Size = New System.Drawing.Size(270, 21)
        Me.txtServer.Name = "txtServer"
        '
        'lblServer
        '
        Me.lblServer.Location = New System.Drawing.Point(15, 28)
        Me.lblServer.AutoSize = True
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Text = "服务器："
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(246, 365)
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Text = "保存"
        '
        'txtComputer
        '
        Me.txtComputer.Location = New System.Drawing.Point(100, 25)
        Me.txtComputer.Size = New System.Drawing.Size(270, 21)
        Me.txtComputer.Name = "txtComputer"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblComputer)
        Me.GroupBox2.Controls.Add(Me.txtComputer)
        Me.GroupBox2.Controls.Add(Me.lblIP)
        Me.GroupBox2.Controls.Add(Me.txtIP)
        Me.GroupBox2.Size = New System.Drawing.Size(390, 90)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 260)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Text = "本机信息"
        '
        'txtIP
        '
        Me.txtIP.Location = New System.Drawing.Point(100, 55)
        Me.txtIP.Size = New System.Drawing.Size(270, 21)
        Me.txtIP.Name = "txtIP"
        '
        'lblIP
        '
        Me.lblIP.Location = New System.Drawing.Point(15, 58)
        Me.lblIP.AutoSize = True
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Text = "服务器IP："
        '
        'lblComputer
        '
        Me.lblComputer.Location = New System.Drawing.Point(15, 28)
        Me.lblComputer.AutoSize = True
        Me.lblComputer.Name = "lblComputer"
        Me.lblComputer.Text = "计算机名："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "数据库设置"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(420, 52)
        Me.Panel1.Name = "Panel1"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(327, 365)
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Text = "退出"
        '
        'btnCreat
        '
        Me.btnCreat.Location = New System.Drawing.Point(146, 365)
        Me.btnCreat.Size = New System.Drawing.Size(94, 23)
        Me.btnCreat.Name = "btnCreat"
        Me.btnCreat.Text = "创建数据库"
        '
        'FrmDataSet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 410)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnCreat)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmDataSet"
        Me.Text = "数据库设置"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cboLX As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPwd As System.Windows.Forms.TextBox
    Friend WithEvents lblPwd As System.Windows.Forms.Label
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents txtDbName As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents lblServer As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtComputer As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtIP As System.Windows.Forms.TextBox
    Friend WithEvents lblIP As System.Windows.Forms.Label
    Friend WithEvents lblComputer As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnCreat As System.Windows.Forms.Button
End Class
