<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCSH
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
        Me.gboBox = New System.Windows.Forms.GroupBox
        Me.btnTJ = New System.Windows.Forms.Button
        Me.btnBR = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnZF = New System.Windows.Forms.Button
        Me.btnKC = New System.Windows.Forms.Button
        Me.btnRK = New System.Windows.Forms.Button
        Me.btnSF = New System.Windows.Forms.Button
        Me.lblTitle = New System.Windows.Forms.Label
        Me.txtID = New System.Windows.Forms.MaskedTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnXXRJ = New System.Windows.Forms.Button
        Me.btnJG = New System.Windows.Forms.Button
        Me.btnSZJL = New System.Windows.Forms.Button
        Me.btnJKJL = New System.Windows.Forms.Button
        Me.btnSP = New System.Windows.Forms.Button
        Me.btnWZJL = New System.Windows.Forms.Button
        Me.btnWZML = New System.Windows.Forms.Button
        Me.btnWZKC = New System.Windows.Forms.Button
        Me.gboBox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gboBox
        '
        Me.gboBox.Controls.Add(Me.btnSF)
        Me.gboBox.Controls.Add(Me.btnRK)
        Me.gboBox.Controls.Add(Me.btnKC)
        Me.gboBox.Controls.Add(Me.btnZF)
        Me.gboBox.Controls.Add(Me.btnTJ)
        Me.gboBox.Controls.Add(Me.btnBR)
        Me.gboBox.Controls.Add(Me.btnXXRJ)
        Me.gboBox.Controls.Add(Me.btnJG)
        Me.gboBox.Controls.Add(Me.btnSZJL)
        Me.gboBox.Controls.Add(Me.btnJKJL)
        Me.gboBox.Controls.Add(Me.btnSP)
        Me.gboBox.Controls.Add(Me.btnWZJL)
        Me.gboBox.Controls.Add(Me.btnWZML)
        Me.gboBox.Controls.Add(Me.btnWZKC)
        Me.gboBox.Controls.Add(Me.Label3)
        Me.gboBox.Size = New System.Drawing.Size(436, 200)
        Me.gboBox.Name = "gboBox"
        Me.gboBox.Location = New System.Drawing.Point(12, 50)
        Me.gboBox.Text = "选择要清除的数据"
        '
        'btnTJ
        '
        Me.btnTJ.Location = New System.Drawing.Point(12, 60)
        Me.btnTJ.Size = New System.Drawing.Size(96, 25)
        Me.btnTJ.Name = "btnTJ"
        Me.btnTJ.Text = "体检记录"
        '
        'btnBR
        '
        Me.btnBR.Location = New System.Drawing.Point(116, 60)
        Me.btnBR.Size = New System.Drawing.Size(96, 25)
        Me.btnBR.Name = "btnBR"
        Me.btnBR.Text = "病儿记录"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 170)
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "注意：初始化将清除所选数据，且不能恢复！"
        '
        'btnZF
        '
        Me.btnZF.Location = New System.Drawing.Point(324, 25)
        Me.btnZF.Size = New System.Drawing.Size(96, 25)
        Me.btnZF.Name = "btnZF"
        Me.btnZF.Text = "作废记录"
        '
        'btnKC
        '
        Me.btnKC.Location = New System.Drawing.Point(220, 25)
        Me.btnKC.Size = New System.Drawing.Size(96, 25)
        Me.btnKC.Name = "btnKC"
        Me.btnKC.Text = "库存记录"
        '
        'btnRK
        '
        Me.btnRK.Location = New System.Drawing.Point(116, 25)
        Me.btnRK.Size = New System.Drawing.Size(96, 25)
        Me.btnRK.Name = "btnRK"
        Me.btnRK.Text = "入库记录"
        '
        'btnSF
        '
        Me.btnSF.Location = New System.Drawing.Point(12, 25)
        Me.btnSF.Size = New System.Drawing.Size(96, 25)
        Me.btnSF.Name = "btnSF"
        Me.btnSF.Text = "收费记录"
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(12, 14)
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Text = "系统初始化"
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(70, 27)
        Me.txtID.Size = New System.Drawing.Size(120, 21)
        Me.txtID.Name = "txtID"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtID)
        Me.GroupBox1.Controls.Add(Me.btnOK)
        Me.GroupBox1.Controls.Add(Me.btnCancel)
        Me.GroupBox1.Size = New System.Drawing.Size(436, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Location = New System.Drawing.Point(12, 260)
        Me.GroupBox1.Text = "确认"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(345, 25)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Text = "取消"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 30)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "确认码："
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(260, 25)
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Text = "确定"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(460, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        '
        'btnXXRJ
        '
        Me.btnXXRJ.Location = New System.Drawing.Point(220, 60)
        Me.btnXXRJ.Size = New System.Drawing.Size(96, 25)
        Me.btnXXRJ.Name = "btnXXRJ"
        Me.btnXXRJ.Text = "校园日记"
        '
        'btnJG
        '
        Me.btnJG.Location = New System.Drawing.Point(324, 60)
        Me.btnJG.Size = New System.Drawing.Size(96, 25)
        Me.btnJG.Name = "btnJG"
        Me.btnJG.Text = "教工信息"
        '
        'btnSZJL
        '
        Me.btnSZJL.Location = New System.Drawing.Point(12, 95)
        Me.btnSZJL.Size = New System.Drawing.Size(96, 25)
        Me.btnSZJL.Name = "btnSZJL"
        Me.btnSZJL.Text = "收支记录"
        '
        'btnJKJL
        '
        Me.btnJKJL.Location = New System.Drawing.Point(116, 95)
        Me.btnJKJL.Size = New System.Drawing.Size(96, 25)
        Me.btnJKJL.Name = "btnJKJL"
        Me.btnJKJL.Text = "健康记录"
        '
        'btnSP
        '
        Me.btnSP.Location = New System.Drawing.Point(220, 95)
        Me.btnSP.Size = New System.Drawing.Size(96, 25)
        Me.btnSP.Name = "btnSP"
        Me.btnSP.Text = "食谱"
        '
        'btnWZJL
        '
        Me.btnWZJL.Location = New System.Drawing.Point(324, 95)
        Me.btnWZJL.Size = New System.Drawing.Size(96, 25)
        Me.btnWZJL.Name = "btnWZJL"
        Me.btnWZJL.Text = "物资记录"
        '
        'btnWZML
        '
        Me.btnWZML.Location = New System.Drawing.Point(12, 130)
        Me.btnWZML.Size = New System.Drawing.Size(96, 25)
        Me.btnWZML.Name = "btnWZML"
        Me.btnWZML.Text = "物资目录"
        '
        'btnWZKC
        '
        Me.btnWZKC.Location = New System.Drawing.Point(116, 130)
        Me.btnWZKC.Size = New System.Drawing.Size(96, 25)
        Me.btnWZKC.Name = "btnWZKC"
        Me.btnWZKC.Text = "物资库存"
        '
        'FrmCSH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 360)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gboBox)
        Me.Name = "FrmCSH"
        Me.Text = "系统初始化"
        Me.gboBox.ResumeLayout(False)
        Me.gboBox.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gboBox As System.Windows.Forms.GroupBox
    Friend WithEvents btnTJ As System.Windows.Forms.Button
    Friend WithEvents btnBR As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnZF As System.Windows.Forms.Button
    Friend WithEvents btnKC As System.Windows.Forms.Button
    Friend WithEvents btnRK As System.Windows.Forms.Button
    Friend WithEvents btnSF As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnXXRJ As System.Windows.Forms.Button
    Friend WithEvents btnJG As System.Windows.Forms.Button
    Friend WithEvents btnSZJL As System.Windows.Forms.Button
    Friend WithEvents btnJKJL As System.Windows.Forms.Button
    Friend WithEvents btnSP As System.Windows.Forms.Button
    Friend WithEvents btnWZJL As System.Windows.Forms.Button
    Friend WithEvents btnWZML As System.Windows.Forms.Button
    Friend WithEvents btnWZKC As System.Windows.Forms.Button

End Class
