<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJDDJ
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpRQ = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboLX = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtJE = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtRY = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtBZ = New System.Windows.Forms.TextBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.stsZT = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnVideo = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.stsZT.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.dtpRQ)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cboLX)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtJE)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtRY)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtBZ)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.btnVideo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "借贷登记"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "日期"
        '
        'dtpRQ
        '
        Me.dtpRQ.Location = New System.Drawing.Point(90, 42)
        Me.dtpRQ.Size = New System.Drawing.Size(120, 21)
        Me.dtpRQ.Name = "dtpRQ"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "类型"
        '
        'cboLX
        '
        Me.cboLX.Location = New System.Drawing.Point(90, 72)
        Me.cboLX.Size = New System.Drawing.Size(120, 21)
        Me.cboLX.Name = "cboLX"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 105)
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "金额"
        '
        'txtJE
        '
        Me.txtJE.Location = New System.Drawing.Point(90, 102)
        Me.txtJE.Size = New System.Drawing.Size(120, 21)
        Me.txtJE.Name = "txtJE"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 135)
        Me.Label5.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "经手人"
        '
        'txtRY
        '
        Me.txtRY.Location = New System.Drawing.Point(90, 132)
        Me.txtRY.Size = New System.Drawing.Size(120, 21)
        Me.txtRY.Name = "txtRY"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 165)
        Me.Label6.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "备注"
        '
        'txtBZ
        '
        Me.txtBZ.Location = New System.Drawing.Point(90, 162)
        Me.txtBZ.Size = New System.Drawing.Size(250, 21)
        Me.txtBZ.Name = "txtBZ"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(12, 192)
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Text = "保存"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(95, 192)
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Text = "关闭"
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
        'btnVideo
        '
        Me.btnVideo.Location = New System.Drawing.Point(178, 192)
        Me.btnVideo.Size = New System.Drawing.Size(75, 23)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Text = "视频"
        '
        'FrmJDDJ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 252)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.stsZT)
        Me.Name = "FrmJDDJ"
        Me.Text = "借贷登记"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.stsZT.ResumeLayout(False)
        Me.stsZT.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtJE As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtRY As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnVideo As System.Windows.Forms.Button
End Class
