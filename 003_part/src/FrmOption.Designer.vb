<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOption
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblZT = New System.Windows.Forms.Label
        Me.TabSF = New System.Windows.Forms.TabPage
        Me.Tab = New System.Windows.Forms.TabControl
        Me.TabCG = New System.Windows.Forms.TabPage
        Me.btnClose1 = New System.Windows.Forms.Button
        Me.btnSave1 = New System.Windows.Forms.Button
        Me.chkAutoBak = New System.Windows.Forms.CheckBox
        Me.txtJW = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnVideo = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.chkDYBY = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.grb1 = New System.Windows.Forms.GroupBox
        Me.rdbBTF = New System.Windows.Forms.RadioButton
        Me.rdbQQ = New System.Windows.Forms.RadioButton
        Me.grb2 = New System.Windows.Forms.GroupBox
        Me.rdbDJ = New System.Windows.Forms.RadioButton
        Me.rdbBJTS = New System.Windows.Forms.RadioButton
        Me.nudBYTS = New System.Windows.Forms.NumericUpDown
        Me.nudDJ = New System.Windows.Forms.NumericUpDown
        Me.nudDYBY = New System.Windows.Forms.NumericUpDown
        Me.TabDSF = New System.Windows.Forms.TabPage
        Me.chkDSF = New System.Windows.Forms.CheckBox
        Me.grbMsg = New System.Windows.Forms.GroupBox
        Me.txtPwd_msg = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtUser_msg = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkFYLR = New System.Windows.Forms.CheckBox
        Me.txtQM_msg = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdbHFF = New System.Windows.Forms.RadioButton
        Me.rdbYSF = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.cboPJ = New System.Windows.Forms.ComboBox
        CType(Me.nudBYTS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDYBY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabSF.SuspendLayout()
        Me.Tab.SuspendLayout()
        Me.TabCG.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.grb1.SuspendLayout()
        Me.grb2.SuspendLayout()
        Me.TabDSF.SuspendLayout()
        Me.grbMsg.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnVideo)
        Me.Panel2.Controls.Add(Me.lblZT)
        Me.Panel2.Controls.Add(Me.btnSave1)
        Me.Panel2.Controls.Add(Me.btnClose1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Size = New System.Drawing.Size(520, 45)
        Me.Panel2.Name = "Panel2"
        '
        'lblZT
        '
        Me.lblZT.Location = New System.Drawing.Point(100, 15)
        Me.lblZT.AutoSize = True
        Me.lblZT.Name = "lblZT"
        Me.lblZT.Text = " "
        '
        'TabSF
        '
        Me.TabSF.Controls.Add(Me.grb1)
        Me.TabSF.Controls.Add(Me.grb2)
        Me.TabSF.Controls.Add(Me.Panel1)
        Me.TabSF.Controls.Add(Me.GroupBox2)
        Me.TabSF.Name = "TabSF"
        Me.TabSF.Text = "收费"
        Me.TabSF.UseVisualStyleBackColor = True
        '
        'Tab
        '
        Me.Tab.Controls.Add(Me.TabCG)
        Me.Tab.Controls.Add(Me.TabSF)
        Me.Tab.Controls.Add(Me.TabDSF)
        Me.Tab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab.Name = "Tab"
        '
        'TabCG
        '
        Me.TabCG.Controls.Add(Me.chkAutoBak)
        Me.TabCG.Controls.Add(Me.Label8)
        Me.TabCG.Controls.Add(Me.txtJW)
        Me.TabCG.Controls.Add(Me.Label7)
        Me.TabCG.Controls.Add(Me.cboPJ)
        Me.TabCG.Controls.Add(Me.GroupBox1)
        Me.TabCG.Controls.Add(Me.grbMsg)
        Me.TabCG.Name = "TabCG"
        Me.TabCG.Text = "常规"
        Me.TabCG.UseVisualStyleBackColor = True
        '
        'btnClose1
        '
        Me.btnClose1.Location = New System.Drawing.Point(421, 10)
        Me.btnClose1.Size = New System.Drawing.Size(75, 23)
        Me.btnClose1.Name = "btnClose1"
        Me.btnClose1.Text = "关闭"
        '
        'btnSave1
        '
        Me.btnSave1.Location = New System.Drawing.Point(340, 10)
        Me.btnSave1.Size = New System.Drawing.Size(75, 23)
        Me.btnSave1.Name = "btnSave1"
        Me.btnSave1.Text = "保存"
        '
        'chkAutoBak
        '
        Me.chkAutoBak.Location = New System.Drawing.Point(15, 15)
        Me.chkAutoBak.AutoSize = True
        Me.chkAutoBak.Name = "chkAutoBak"
        Me.chkAutoBak.Text = "退出时自动备份数据"
        '
        'txtJW
        '
        Me.txtJW.Location = New System.Drawing.Point(100, 45)
        Me.txtJW.Size = New System.Drawing.Size(200, 21)
        Me.txtJW.Name = "txtJW"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(15, 48)
        Me.Label8.AutoSize = True
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "教委名称："
        '
        'btnVideo
        '
        Me.btnVideo.Location = New System.Drawing.Point(12, 10)
        Me.btnVideo.Size = New System.Drawing.Size(75, 23)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Text = "操作视频"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chkDYBY)
        Me.Panel1.Controls.Add(Me.nudDYBY)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Size = New System.Drawing.Size(470, 35)
        Me.Panel1.Location = New System.Drawing.Point(15, 165)
        Me.Panel1.Name = "Panel1"
        '
        'chkDYBY
        '
        Me.chkDYBY.Location = New System.Drawing.Point(0, 8)
        Me.chkDYBY.AutoSize = True
        Me.chkDYBY.Name = "chkDYBY"
        Me.chkDYBY.Text = "缺勤天数大于"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(235, 10)
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "天时退费"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(235, 52)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "天"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(235, 24)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "元/天"
        '
        'grb1
        '
        Me.grb1.Controls.Add(Me.rdbBTF)
        Me.grb1.Controls.Add(Me.rdbQQ)
        Me.grb1.Size = New System.Drawing.Size(470, 50)
        Me.grb1.Location = New System.Drawing.Point(15, 15)
        Me.grb1.Name = "grb1"
        Me.grb1.Text = "请假退费"
        '
        'rdbBTF
        '
        Me.rdbBTF.Location = New System.Drawing.Point(15, 20)
        Me.rdbBTF.AutoSize = True
        Me.rdbBTF.Name = "rdbBTF"
        Me.rdbBTF.Text = "不退费"
        '
        'rdbQQ
        '
        Me.rdbQQ.Location = New System.Drawing.Point(150, 20)
        Me.rdbQQ.AutoSize = True
        Me.rdbQQ.Name = "rdbQQ"
        Me.rdbQQ.Text = "按缺勤天数退费"
        '
        'grb2
        '
        Me.grb2.Controls.Add(Me.rdbDJ)
        Me.grb2.Controls.Add(Me.nudDJ)
        Me.grb2.Controls.Add(Me.Label1)
        Me.grb2.Controls.Add(Me.rdbBJTS)
        Me.grb2.Controls.Add(Me.nudBYTS)
        Me.grb2.Controls.Add(Me.Label2)
        Me.grb2.Size = New System.Drawing.Size(470, 80)
        Me.grb2.Location = New System.Drawing.Point(15, 75)
        Me.grb2.Name = "grb2"
        Me.grb2.Text = "伙食费计算"
        '
        'rdbDJ
        '
        Me.rdbDJ.Location = New System.Drawing.Point(15, 22)
        Me.rdbDJ.AutoSize = True
        Me.rdbDJ.Name = "rdbDJ"
        Me.rdbDJ.Text = "按日单价"
        '
        'rdbBJTS
        '
        Me.rdbBJTS.Location = New System.Drawing.Point(15, 50)
        Me.rdbBJTS.AutoSize = True
        Me.rdbBJTS.Name = "rdbBJTS"
        Me.rdbBJTS.Text = "按本月天数"
        '
        'nudBYTS
        '
        Me.nudBYTS.Location = New System.Drawing.Point(150, 48)
        Me.nudBYTS.Size = New System.Drawing.Size(80, 21)
        Me.nudBYTS.Name = "nudBYTS"
        '
        'nudDJ
        '
        Me.nudDJ.Location = New System.Drawing.Point(150, 20)
        Me.nudDJ.Size = New System.Drawing.Size(80, 21)
        Me.nudDJ.Name = "nudDJ"
        '
        'nudDYBY
        '
        Me.nudDYBY.Location = New System.Drawing.Point(150, 6)
        Me.nudDYBY.Size = New System.Drawing.Size(80, 21)
        Me.nudDYBY.Name = "nudDYBY"
        '
        'TabDSF
        '
        Me.TabDSF.Controls.Add(Me.chkDSF)
        Me.TabDSF.Name = "TabDSF"
        Me.TabDSF.Text = "代收费"
        Me.TabDSF.UseVisualStyleBackColor = True
        '
        'chkDSF
        '
        Me.chkDSF.Location = New System.Drawing.Point(15, 15)
        Me.chkDSF.AutoSize = True
        Me.chkDSF.Name = "chkDSF"
        Me.chkDSF.Text = "启用代收费"
        '
        'grbMsg
        '
        Me.grbMsg.Controls.Add(Me.Label3)
        Me.grbMsg.Controls.Add(Me.txtUser_msg)
        Me.grbMsg.Controls.Add(Me.Label5)
        Me.grbMsg.Controls.Add(Me.txtPwd_msg)
        Me.grbMsg.Controls.Add(Me.Label6)
        Me.grbMsg.Controls.Add(Me.txtQM_msg)
        Me.grbMsg.Size = New System.Drawing.Size(470, 115)
        Me.grbMsg.Location = New System.Drawing.Point(15, 165)
        Me.grbMsg.Name = "grbMsg"
        Me.grbMsg.Text = "短信设置"
        '
        'txtPwd_msg
        '
        Me.txtPwd_msg.Location = New System.Drawing.Point(100, 52)
        Me.txtPwd_msg.Size = New System.Drawing.Size(200, 21)
        Me.txtPwd_msg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPwd_msg.Name = "txtPwd_msg"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(15, 55)
        Me.Label5.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "密码："
        '
        'txtUser_msg
        '
        Me.txtUser_msg.Location = New System.Drawing.Point(100, 22)
        Me.txtUser_msg.Size = New System.Drawing.Size(200, 21)
        Me.txtUser_msg.Name = "txtUser_msg"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(15, 25)
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "用户名："
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkFYLR)
        Me.GroupBox1.Size = New System.Drawing.Size(470, 50)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 105)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "费用录入"
        '
        'chkFYLR
        '
        Me.chkFYLR.Location = New System.Drawing.Point(15, 20)
        Me.chkFYLR.AutoSize = True
        Me.chkFYLR.Name = "chkFYLR"
        Me.chkFYLR.Text = "启用费用录入"
        '
        'txtQM_msg
        '
        Me.txtQM_msg.Location = New System.Drawing.Point(100, 82)
        Me.txtQM_msg.Size = New System.Drawing.Size(200, 21)
        Me.txtQM_msg.Name = "txtQM_msg"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(15, 85)
        Me.Label6.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "短信签名："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdbHFF)
        Me.GroupBox2.Controls.Add(Me.rdbYSF)
        Me.GroupBox2.Size = New System.Drawing.Size(470, 50)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 210)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Text = "收费方式"
        '
        'rdbHFF
        '
        Me.rdbHFF.Location = New System.Drawing.Point(15, 20)
        Me.rdbHFF.AutoSize = True
        Me.rdbHFF.Name = "rdbHFF"
        Me.rdbHFF.Text = "后付费"
        '
        'rdbYSF
        '
        Me.rdbYSF.Location = New System.Drawing.Point(150, 20)
        Me.rdbYSF.AutoSize = True
        Me.rdbYSF.Name = "rdbYSF"
        Me.rdbYSF.Text = "预收费"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(15, 78)
        Me.Label7.AutoSize = True
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "评价方式："
        '
        'cboPJ
        '
        Me.cboPJ.Location = New System.Drawing.Point(100, 75)
        Me.cboPJ.Size = New System.Drawing.Size(200, 21)
        Me.cboPJ.Name = "cboPJ"
        '
        'FrmOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 420)
        Me.Controls.Add(Me.Tab)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "FrmOption"
        Me.Text = "系统选项"
        CType(Me.nudBYTS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDYBY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabSF.ResumeLayout(False)
        Me.TabSF.PerformLayout()
        Me.Tab.ResumeLayout(False)
        Me.TabCG.ResumeLayout(False)
        Me.TabCG.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.grb1.ResumeLayout(False)
        Me.grb1.PerformLayout()
        Me.grb2.ResumeLayout(False)
        Me.grb2.PerformLayout()
        Me.TabDSF.ResumeLayout(False)
        Me.TabDSF.PerformLayout()
        Me.grbMsg.ResumeLayout(False)
        Me.grbMsg.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblZT As System.Windows.Forms.Label
    Friend WithEvents TabSF As System.Windows.Forms.TabPage
    Friend WithEvents Tab As System.Windows.Forms.TabControl
    Friend WithEvents TabCG As System.Windows.Forms.TabPage
    Friend WithEvents btnClose1 As System.Windows.Forms.Button
    Friend WithEvents btnSave1 As System.Windows.Forms.Button
    Friend WithEvents chkAutoBak As System.Windows.Forms.CheckBox
    Friend WithEvents txtJW As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chkDYBY As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grb1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbBTF As System.Windows.Forms.RadioButton
    Friend WithEvents rdbQQ As System.Windows.Forms.RadioButton
    Friend WithEvents grb2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbDJ As System.Windows.Forms.RadioButton
    Friend WithEvents rdbBJTS As System.Windows.Forms.RadioButton
    Friend WithEvents nudBYTS As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudDJ As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudDYBY As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabDSF As System.Windows.Forms.TabPage
    Friend WithEvents chkDSF As System.Windows.Forms.CheckBox
    Friend WithEvents grbMsg As System.Windows.Forms.GroupBox
    Friend WithEvents txtPwd_msg As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtUser_msg As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkFYLR As System.Windows.Forms.CheckBox
    Friend WithEvents txtQM_msg As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbHFF As System.Windows.Forms.RadioButton
    Friend WithEvents rdbYSF As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboPJ As System.Windows.Forms.ComboBox
End Class
