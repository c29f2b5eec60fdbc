<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSwitch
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
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboFY = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtPwd = New System.Windows.Forms.TextBox
        Me.lblPwd = New System.Windows.Forms.Label
        Me.txtUser = New System.Windows.Forms.TextBox
        Me.lblUser = New System.Windows.Forms.Label
        Me.txtDbName = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.btnTest = New System.Windows.Forms.Button
        Me.txtServer = New System.Windows.Forms.TextBox
        Me.lblServer = New System.Windows.Forms.Label
        Me.cboLX = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(246, 290)
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Text = "保存"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(327, 290)
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Text = "退出"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(420, 52)
        Me.Panel1.Name = "Panel1"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "切换账套"
        '
        'cboFY
        '
        Me.cboFY.Location = New System.Drawing.Point(112, 52)
        Me.cboFY.Size = New System.Drawing.Size(270, 21)
        Me.cboFY.Name = "cboFY"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 55)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "账套："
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
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cboLX)
        Me.GroupBox1.Controls.Add(Me.btnTest)
        Me.GroupBox1.Size = New System.Drawing.Size(390, 190)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 85)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "数据库连接"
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
        'cboLX
        '
        Me.cboLX.Location = New System.Drawing.Point(100, 145)
        Me.cboLX.Size = New System.Drawing.Size(170, 21)
        Me.cboLX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLX.Items.AddRange(New Object() {"SQL Server 身份验证", "Windows 身份验证"})
        Me.cboLX.Name = "cboLX"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(15, 148)
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "身份验证："
        '
        'FrmSwitch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 330)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cboFY)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmSwitch"
        Me.Text = "切换账套"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboFY As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPwd As System.Windows.Forms.TextBox
    Friend WithEvents lblPwd As System.Windows.Forms.Label
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents txtDbName As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents lblServer As System.Windows.Forms.Label
    Friend WithEvents cboLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
