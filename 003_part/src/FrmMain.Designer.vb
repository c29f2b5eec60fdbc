<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
#Region "Windows 窗体设计器生成的代码 "
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuInfo = New System.Windows.Forms.MenuStrip
        Me.stsZT = New System.Windows.Forms.StatusStrip
        Me.tsmSystem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmWindows = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmXGMM = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmYHGL = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmQXFP = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmXTXX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCD = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSPPP = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCZPP = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmPLTB = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmBZZT = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.Tools = New System.Windows.Forms.ToolStrip
        Me.tsbUser = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslReg = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslIE = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslUnit = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslTime = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsbYELH = New System.Windows.Forms.ToolStripButton
        Me.tsbSFGL = New System.Windows.Forms.ToolStripButton
        Me.tsbXMSZ = New System.Windows.Forms.ToolStripButton
        Me.TimeNow = New System.Windows.Forms.Timer(Me.components)
        Me.tsbExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbCale = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmBF = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCSH = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbBak = New System.Windows.Forms.ToolStripButton
        Me.TimeJM = New System.Windows.Forms.Timer(Me.components)
        Me.tsmSP = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCMGL = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSPAP = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmBZSP = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSJZD = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSchool = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmXXSZ = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmNJSZ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmBJSZ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmBMSZ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmKCSZ = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmXYRJ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJZH = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmHYJL = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmXQJH = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJG = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJGDA = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmJGKQ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJGPX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJGJC = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmET = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmETGL = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmETCX = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmETSR = New System.Windows.Forms.ToolStripMenuItem
        Me.notify = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.tsmPJ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCJLR = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCJCX = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmPJNR = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmZHPJ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmPJCX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmETJC = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJK = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmETTJ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJBDJ = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmYMJZ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTJJL = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJZJL = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJBCX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCW = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmYESF = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJGGZ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJDDJ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJSRYJ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSZDJ = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmGZBZ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSZXM = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmSFXM = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmBBCX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSKTJ = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmXMCX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSFXMCX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJFMX = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmSFMX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmQFJL = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmYSK = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJSRGL = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmJZSH = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmView = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTools = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmZTL = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmContrl = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripSeparator
        Me.tslInfo = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsmBBSJ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCZRZ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmGNMK = New System.Windows.Forms.ToolStripMenuItem
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.TabXT = New System.Windows.Forms.TabPage
        Me.trvGL = New System.Windows.Forms.TreeView
        Me.TabSP = New System.Windows.Forms.TabPage
        Me.trvSP = New System.Windows.Forms.TreeView
        Me.TabJK = New System.Windows.Forms.TabPage
        Me.trvJK = New System.Windows.Forms.TreeView
        Me.TabPJGL = New System.Windows.Forms.TabPage
        Me.trvPJ = New System.Windows.Forms.TreeView
        Me.TabCW = New System.Windows.Forms.TabPage
        Me.trvCW = New System.Windows.Forms.TreeView
        Me.TabET = New System.Windows.Forms.TabPage
        Me.trvET = New System.Windows.Forms.TreeView
        Me.TabJG = New System.Windows.Forms.TabPage
        Me.trvJG = New System.Windows.Forms.TreeView
        Me.TabXX = New System.Windows.Forms.TabPage
        Me.trvXX = New System.Windows.Forms.TreeView
        Me.TabLeft = New System.Windows.Forms.TabControl
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.tsbVideo = New System.Windows.Forms.ToolStripButton
        Me.tsbKQDJ = New System.Windows.Forms.ToolStripButton
        Me.tsmKQDJ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsbSRCX = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbBZSP = New System.Windows.Forms.ToolStripButton
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmMsg = New System.Windows.Forms.ToolStripMenuItem
        Me.tsbMsg = New System.Windows.Forms.ToolStripButton
        Me.tsmCFGL = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJDCX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSZCX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmGZCX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJSRCX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsbLRFY = New System.Windows.Forms.ToolStripButton
        Me.tsmWSK = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmFYLR = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmFYSZ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSwitch = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmQH = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmWZ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmWZKF = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmWZML = New System.Windows.Forms.ToolStripMenuItem
        Me.tls1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmGHDW = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmLYDW = New System.Windows.Forms.ToolStripMenuItem
        Me.tls2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmWZCK = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmWZRK = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmPYPK = New System.Windows.Forms.ToolStripMenuItem
        Me.tls3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmRKCX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCKCX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmKCCX = New System.Windows.Forms.ToolStripMenuItem
        Me.tls4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmSYCX = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmWZMX = New System.Windows.Forms.ToolStripMenuItem
        Me.TabWZ = New System.Windows.Forms.TabPage
        Me.trvWZ = New System.Windows.Forms.TreeView
        Me.tsmSJZD_WZ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmReg = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuInfo.SuspendLayout()
        Me.stsZT.SuspendLayout()
        Me.Tools.SuspendLayout()
        Me.TabLeft.SuspendLayout()
        Me.TabXX.SuspendLayout()
        Me.TabET.SuspendLayout()
        Me.TabSP.SuspendLayout()
        Me.TabJK.SuspendLayout()
        Me.TabPJGL.SuspendLayout()
        Me.TabCW.SuspendLayout()
        Me.TabJG.SuspendLayout()
        Me.TabWZ.SuspendLayout()
        Me.TabXT.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuInfo
        '
        Me.MenuInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSystem, Me.tsmXXSZ, Me.tsmET, Me.tsmSP, Me.tsmJK, Me.tsmPJ, Me.tsmCW, Me.tsmJG, Me.tsmWZ, Me.tsmView, Me.tsmTools, Me.tsmWindows, Me.tsmHelp})
        Me.MenuInfo.Location = New System.Drawing.Point(0, 0)
        Me.MenuInfo.MdiWindowListItem = Me.tsmWindows
        Me.MenuInfo.Name = "MenuInfo"
        Me.MenuInfo.Size = New System.Drawing.Size(1000, 25)
        Me.MenuInfo.Text = "MenuInfo"
        '
        'tsmSystem
        '
        Me.tsmSystem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmXGMM, Me.tsmQH, Me.ToolStripSeparator1, Me.tsmClose})
        Me.tsmSystem.Name = "tsmSystem"
        Me.tsmSystem.Text = "系统(&S)"
        '
        'tsmXGMM
        '
        Me.tsmXGMM.Name = "tsmXGMM"
        Me.tsmXGMM.Text = "修改密码"
        '
        'tsmQH
        '
        Me.tsmQH.Name = "tsmQH"
        Me.tsmQH.Text = "切换用户"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tsmClose
        '
        Me.tsmClose.Name = "tsmClose"
        Me.tsmClose.Text = "退出系统"
        '
        'tsmXXSZ
        '
        Me.tsmXXSZ.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSchool, Me.ToolStripMenuItem2, Me.tsmNJSZ, Me.tsmBJSZ, Me.tsmBMSZ, Me.tsmKCSZ, Me.ToolStripMenuItem6, Me.tsmXYRJ, Me.tsmJZH, Me.tsmHYJL, Me.tsmXQJH})
        Me.tsmXXSZ.Name = "tsmXXSZ"
        Me.tsmXXSZ.Text = "学校(&X)"
        '
        'tsmSchool
        '
        Me.tsmSchool.Name = "tsmSchool"
        Me.tsmSchool.Text = "学校信息"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'tsmNJSZ
        '
        Me.tsmNJSZ.Name = "tsmNJSZ"
        Me.tsmNJSZ.Text = "年级设置"
        '
        'tsmBJSZ
        '
        Me.tsmBJSZ.Name = "tsmBJSZ"
        Me.tsmBJSZ.Text = "班级设置"
        '
        'tsmBMSZ
        '
        Me.tsmBMSZ.Name = "tsmBMSZ"
        Me.tsmBMSZ.Text = "部门设置"
        '
        'tsmKCSZ
        '
        Me.tsmKCSZ.Name = "tsmKCSZ"
        Me.tsmKCSZ.Text = "课程设置"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        '
        'tsmXYRJ
        '
        Me.tsmXYRJ.Name = "tsmXYRJ"
        Me.tsmXYRJ.Text = "校园日记"
        '
        'tsmJZH
        '
        Me.tsmJZH.Name = "tsmJZH"
        Me.tsmJZH.Text = "家长会"
        '
        'tsmHYJL
        '
        Me.tsmHYJL.Name = "tsmHYJL"
        Me.tsmHYJL.Text = "会议记录"
        '
        'tsmXQJH
        '
        Me.tsmXQJH.Name = "tsmXQJH"
        Me.tsmXQJH.Text = "学期计划"
        '
        'tsmET
        '
        Me.tsmET.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmETGL, Me.tsmETCX, Me.ToolStripMenuItem13, Me.tsmETSR, Me.ToolStripMenuItem12, Me.tsmKQDJ})
        Me.tsmET.Name = "tsmET"
        Me.tsmET.Text = "儿童(&E)"
        '
        'tsmETGL
        '
        Me.tsmETGL.Name = "tsmETGL"
        Me.tsmETGL.Text = "儿童管理"
        '
        'tsmETCX
        '
        Me.tsmETCX.Name = "tsmETCX"
        Me.tsmETCX.Text = "儿童查询"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        '
        'tsmETSR
        '
        Me.tsmETSR.Name = "tsmETSR"
        Me.tsmETSR.Text = "儿童生日"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        '
        'tsmKQDJ
        '
        Me.tsmKQDJ.Name = "tsmKQDJ"
        Me.tsmKQDJ.Text = "考勤登记"
        '
        'tsmSP
        '
        Me.tsmSP.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCMGL, Me.tsmSPAP, Me.ToolStripMenuItem5, Me.tsmBZSP})
        Me.tsmSP.Name = "tsmSP"
        Me.tsmSP.Text = "食谱(&P)"
        '
        'tsmCMGL
        '
        Me.tsmCMGL.Name = "tsmCMGL"
        Me.tsmCMGL.Text = "菜名管理"
        '
        'tsmSPAP
        '
        Me.tsmSPAP.Name = "tsmSPAP"
        Me.tsmSPAP.Text = "食谱安排"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        '
        'tsmBZSP
        '
        Me.tsmBZSP.Name = "tsmBZSP"
        Me.tsmBZSP.Text = "本周食谱"
        '
        'tsmJK
        '
        Me.tsmJK.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmJBDJ, Me.ToolStripMenuItem16, Me.tsmETTJ, Me.tsmTJJL, Me.tsmYMJZ, Me.tsmJZJL})
        Me.tsmJK.Name = "tsmJK"
        Me.tsmJK.Text = "健康(&K)"
        '
        'tsmJBDJ
        '
        Me.tsmJBDJ.Name = "tsmJBDJ"
        Me.tsmJBDJ.Text = "疾病登记"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        '
        'tsmETTJ
        '
        Me.tsmETTJ.Name = "tsmETTJ"
        Me.tsmETTJ.Text = "儿童体检"
        '
        'tsmTJJL
        '
        Me.tsmTJJL.Name = "tsmTJJL"
        Me.tsmTJJL.Text = "体检记录"
        '
        'tsmYMJZ
        '
        Me.tsmYMJZ.Name = "tsmYMJZ"
        Me.tsmYMJZ.Text = "疫苗接种"
        '
        'tsmJZJL
        '
        Me.tsmJZJL.Name = "tsmJZJL"
        Me.tsmJZJL.Text = "接种记录"
        '
        'tsmPJ
        '
        Me.tsmPJ.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCJLR, Me.tsmCJCX, Me.ToolStripMenuItem14, Me.tsmPJNR, Me.tsmZHPJ, Me.tsmPJCX, Me.tsmETJC})
        Me.tsmPJ.Name = "tsmPJ"
        Me.tsmPJ.Text = "评价(&J)"
        '
        'tsmCJLR
        '
        Me.tsmCJLR.Name = "tsmCJLR"
        Me.tsmCJLR.Text = "成绩录入"
        '
        'tsmCJCX
        '
        Me.tsmCJCX.Name = "tsmCJCX"
        Me.tsmCJCX.Text = "成绩查询"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        '
        'tsmPJNR
        '
        Me.tsmPJNR.Name = "tsmPJNR"
        Me.tsmPJNR.Text = "评价内容"
        '
        'tsmZHPJ
        '
        Me.tsmZHPJ.Name = "tsmZHPJ"
        Me.tsmZHPJ.Text = "综合评价"
        '
        'tsmPJCX
        '
        Me.tsmPJCX.Name = "tsmPJCX"
        Me.tsmPJCX.Text = "评价查询"
        '
        'tsmETJC
        '
        Me.tsmETJC.Name = "tsmETJC"
        Me.tsmETJC.Text = "儿童奖惩"
        '
        'tsmCW
        '
        Me.tsmCW.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmYESF, Me.tsmSFXM, Me.tsmFYSZ, Me.tsmFYLR, Me.ToolStripMenuItem1, Me.tsmJFMX, Me.tsmJBCX, Me.tsmSFMX, Me.tsmQFJL, Me.ToolStripMenuItem15, Me.tsmYSK, Me.tsmWSK, Me.tsmSKTJ, Me.tsmBBCX, Me.ToolStripMenuItem18, Me.tsmXMCX, Me.tsmSFXMCX, Me.ToolStripMenuItem19, Me.tsmSZXM, Me.tsmSZDJ, Me.tsmSZCX, Me.tsmJZSH, Me.ToolStripMenuItem3, Me.tsmJDDJ, Me.tsmJDCX, Me.ToolStripMenuItem4, Me.tsmJGGZ, Me.tsmGZBZ, Me.tsmGZCX, Me.ToolStripMenuItem9, Me.tsmJSRGL, Me.tsmJSRYJ, Me.tsmJSRCX, Me.ToolStripMenuItem10, Me.tsmCFGL, Me.ToolStripMenuItem17, Me.tsmMsg})
        Me.tsmCW.Name = "tsmCW"
        Me.tsmCW.Text = "财务(&C)"
        '
        'tsmYESF
        '
        Me.tsmYESF.Name = "tsmYESF"
        Me.tsmYESF.Text = "幼儿收费"
        '
        'tsmSFXM
        '
        Me.tsmSFXM.Name = "tsmSFXM"
        Me.tsmSFXM.Text = "收费项目"
        '
        'tsmFYSZ
        '
        Me.tsmFYSZ.Name = "tsmFYSZ"
        Me.tsmFYSZ.Text = "费用设置"
        '
        'tsmFYLR
        '
        Me.tsmFYLR.Name = "tsmFYLR"
        Me.tsmFYLR.Text = "费用录入"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        'tsmJFMX
        '
        Me.tsmJFMX.Name = "tsmJFMX"
        Me.tsmJFMX.Text = "缴费明细"
        '
        'tsmJBCX
        '
        Me.tsmJBCX.Name = "tsmJBCX"
        Me.tsmJBCX.Text = "缴费查询"
        '
        'tsmSFMX
        '
        Me.tsmSFMX.Name = "tsmSFMX"
        Me.tsmSFMX.Text = "收费明细"
        '
        'tsmQFJL
        '
        Me.tsmQFJL.Name = "tsmQFJL"
        Me.tsmQFJL.Text = "欠费记录"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        '
        'tsmYSK
        '
        Me.tsmYSK.Name = "tsmYSK"
        Me.tsmYSK.Text = "应收款"
        '
        'tsmWSK
        '
        Me.tsmWSK.Name = "tsmWSK"
        Me.tsmWSK.Text = "未收款"
        '
        'tsmSKTJ
        '
        Me.tsmSKTJ.Name = "tsmSKTJ"
        Me.tsmSKTJ.Text = "收款统计"
        '
        'tsmBBCX
        '
        Me.tsmBBCX.Name = "tsmBBCX"
        Me.tsmBBCX.Text = "报表查询"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        '
        'tsmXMCX
        '
        Me.tsmXMCX.Name = "tsmXMCX"
        Me.tsmXMCX.Text = "姓名查询"
        '
        'tsmSFXMCX
        '
        Me.tsmSFXMCX.Name = "tsmSFXMCX"
        Me.tsmSFXMCX.Text = "收费项目查询"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        '
        'tsmSZXM
        '
        Me.tsmSZXM.Name = "tsmSZXM"
        Me.tsmSZXM.Text = "收支项目"
        '
        'tsmSZDJ
        '
        Me.tsmSZDJ.Name = "tsmSZDJ"
        Me.tsmSZDJ.Text = "收支登记"
        '
        'tsmSZCX
        '
        Me.tsmSZCX.Name = "tsmSZCX"
        Me.tsmSZCX.Text = "收支查询"
        '
        'tsmJZSH
        '
        Me.tsmJZSH.Name = "tsmJZSH"
        Me.tsmJZSH.Text = "记账审核"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        '
        'tsmJDDJ
        '
        Me.tsmJDDJ.Name = "tsmJDDJ"
        Me.tsmJDDJ.Text = "借贷登记"
        '
        'tsmJDCX
        '
        Me.tsmJDCX.Name = "tsmJDCX"
        Me.tsmJDCX.Text = "借贷查询"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        '
        'tsmJGGZ
        '
        Me.tsmJGGZ.Name = "tsmJGGZ"
        Me.tsmJGGZ.Text = "教工工资"
        '
        'tsmGZBZ
        '
        Me.tsmGZBZ.Name = "tsmGZBZ"
        Me.tsmGZBZ.Text = "工资标准"
        '
        'tsmGZCX
        '
        Me.tsmGZCX.Name = "tsmGZCX"
        Me.tsmGZCX.Text = "工资查询"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        '
        'tsmJSRGL
        '
        Me.tsmJSRGL.Name = "tsmJSRGL"
        Me.tsmJSRGL.Text = "接送人管理"
        '
        'tsmJSRYJ
        '
        Me.tsmJSRYJ.Name = "tsmJSRYJ"
        Me.tsmJSRYJ.Text = "经手人移交"
        '
        'tsmJSRCX
        '
        Me.tsmJSRCX.Name = "tsmJSRCX"
        Me.tsmJSRCX.Text = "移交查询"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        '
        'tsmCFGL
        '
        Me.tsmCFGL.Name = "tsmCFGL"
        Me.tsmCFGL.Text = "催费管理"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        '
        'tsmMsg
        '
        Me.tsmMsg.Name = "tsmMsg"
        Me.tsmMsg.Text = "短信息"
        '
        'tsmJG
        '
        Me.tsmJG.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmJGDA, Me.ToolStripMenuItem7, Me.tsmJGKQ, Me.tsmJGPX, Me.tsmJGJC})
        Me.tsmJG.Name = "tsmJG"
        Me.tsmJG.Text = "教工(&G)"
        '
        'tsmJGDA
        '
        Me.tsmJGDA.Name = "tsmJGDA"
        Me.tsmJGDA.Text = "教工档案"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        '
        'tsmJGKQ
        '
        Me.tsmJGKQ.Name = "tsmJGKQ"
        Me.tsmJGKQ.Text = "教工考勤"
        '
        'tsmJGPX
        '
        Me.tsmJGPX.Name = "tsmJGPX"
        Me.tsmJGPX.Text = "教工培训"
        '
        'tsmJGJC
        '
        Me.tsmJGJC.Name = "tsmJGJC"
        Me.tsmJGJC.Text = "教工奖惩"
        '
        'tsmWZ
        '
        Me.tsmWZ.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmWZKF, Me.tsmWZML, Me.tls1, Me.tsmGHDW, Me.tsmLYDW, Me.tls2, Me.tsmWZRK, Me.tsmWZCK, Me.tsmPYPK, Me.tls3, Me.tsmRKCX, Me.tsmCKCX, Me.tsmKCCX, Me.tsmSYCX, Me.tsmWZMX, Me.tls4, Me.tsmSJZD_WZ})
        Me.tsmWZ.Name = "tsmWZ"
        Me.tsmWZ.Text = "物资(&W)"
        '
        'tsmWZKF
        '
        Me.tsmWZKF.Name = "tsmWZKF"
        Me.tsmWZKF.Text = "仓库设置"
        '
        'tsmWZML
        '
        Me.tsmWZML.Name = "tsmWZML"
        Me.tsmWZML.Text = "物资目录"
        '
        'tls1
        '
        Me.tls1.Name = "tls1"
        '
        'tsmGHDW
        '
        Me.tsmGHDW.Name = "tsmGHDW"
        Me.tsmGHDW.Text = "供货单位"
        '
        'tsmLYDW
        '
        Me.tsmLYDW.Name = "tsmLYDW"
        Me.tsmLYDW.Text = "领用单位"
        '
        'tls2
        '
        Me.tls2.Name = "tls2"
        '
        'tsmWZRK
        '
        Me.tsmWZRK.Name = "tsmWZRK"
        Me.tsmWZRK.Text = "物资入库"
        '
        'tsmWZCK
        '
        Me.tsmWZCK.Name = "tsmWZCK"
        Me.tsmWZCK.Text = "物资出库"
        '
        'tsmPYPK
        '
        Me.tsmPYPK.Name = "tsmPYPK"
        Me.tsmPYPK.Text = "盘盈盘亏"
        '
        'tls3
        '
        Me.tls3.Name = "tls3"
        '
        'tsmRKCX
        '
        Me.tsmRKCX.Name = "tsmRKCX"
        Me.tsmRKCX.Text = "入库查询"
        '
        'tsmCKCX
        '
        Me.tsmCKCX.Name = "tsmCKCX"
        Me.tsmCKCX.Text = "出库查询"
        '
        'tsmKCCX
        '
        Me.tsmKCCX.Name = "tsmKCCX"
        Me.tsmKCCX.Text = "库存查询"
        '
        'tsmSYCX
        '
        Me.tsmSYCX.Name = "tsmSYCX"
        Me.tsmSYCX.Text = "损益查询"
        '
        'tsmWZMX
        '
        Me.tsmWZMX.Name = "tsmWZMX"
        Me.tsmWZMX.Text = "物资明细"
        '
        'tls4
        '
        Me.tls4.Name = "tls4"
        '
        'tsmSJZD_WZ
        '
        Me.tsmSJZD_WZ.Name = "tsmSJZD_WZ"
        Me.tsmSJZD_WZ.Text = "数据字典"
        '
        'tsmView
        '
        Me.tsmView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmYHGL, Me.tsmQXFP, Me.tsmCZRZ, Me.ToolStripSeparator8, Me.tsmXTXX, Me.tsmSJZD, Me.tsmGNMK, Me.tsmSwitch, Me.ToolStripMenuItem20, Me.tsmBF, Me.tsmCSH, Me.ToolStripMenuItem21, Me.tsmReg})
        Me.tsmView.Name = "tsmView"
        Me.tsmView.Text = "管理(&M)"
        '
        'tsmYHGL
        '
        Me.tsmYHGL.Name = "tsmYHGL"
        Me.tsmYHGL.Text = "用户管理"
        '
        'tsmQXFP
        '
        Me.tsmQXFP.Name = "tsmQXFP"
        Me.tsmQXFP.Text = "权限分配"
        '
        'tsmCZRZ
        '
        Me.tsmCZRZ.Name = "tsmCZRZ"
        Me.tsmCZRZ.Text = "操作日志"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        'tsmXTXX
        '
        Me.tsmXTXX.Name = "tsmXTXX"
        Me.tsmXTXX.Text = "系统选项"
        '
        'tsmSJZD
        '
        Me.tsmSJZD.Name = "tsmSJZD"
        Me.tsmSJZD.Text = "数据字典"
        '
        'tsmGNMK
        '
        Me.tsmGNMK.Name = "tsmGNMK"
        Me.tsmGNMK.Text = "功能模块"
        '
        'tsmSwitch
        '
        Me.tsmSwitch.Name = "tsmSwitch"
        Me.tsmSwitch.Text = "切换账套"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        '
        'tsmBF
        '
        Me.tsmBF.Name = "tsmBF"
        Me.tsmBF.Text = "数据备份"
        '
        'tsmCSH
        '
        Me.tsmCSH.Name = "tsmCSH"
        Me.tsmCSH.Text = "数据初始化"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        '
        'tsmReg
        '
        Me.tsmReg.Name = "tsmReg"
        Me.tsmReg.Text = "软件注册"
        '
        'tsmTools
        '
        Me.tsmTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmZTL, Me.tsmContrl, Me.ToolStripMenuItem24, Me.tsmBBSJ})
        Me.tsmTools.Name = "tsmTools"
        Me.tsmTools.Text = "工具(&T)"
        '
        'tsmZTL
        '
        Me.tsmZTL.Name = "tsmZTL"
        Me.tsmZTL.Text = "工具栏"
        '
        'tsmContrl
        '
        Me.tsmContrl.Name = "tsmContrl"
        Me.tsmContrl.Text = "控制面板"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        '
        'tsmBBSJ
        '
        Me.tsmBBSJ.Name = "tsmBBSJ"
        Me.tsmBBSJ.Text = "版本升级"
        '
        'tsmWindows
        '
        Me.tsmWindows.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCD, Me.tsmSPPP, Me.tsmCZPP, Me.tsmPLTB, Me.ToolStripMenuItem8})
        Me.tsmWindows.Name = "tsmWindows"
        Me.tsmWindows.Text = "窗口(&W)"
        '
        'tsmCD
        '
        Me.tsmCD.Name = "tsmCD"
        Me.tsmCD.Text = "层叠"
        '
        'tsmSPPP
        '
        Me.tsmSPPP.Name = "tsmSPPP"
        Me.tsmSPPP.Text = "水平平铺"
        '
        'tsmCZPP
        '
        Me.tsmCZPP.Name = "tsmCZPP"
        Me.tsmCZPP.Text = "垂直平铺"
        '
        'tsmPLTB
        '
        Me.tsmPLTB.Name = "tsmPLTB"
        Me.tsmPLTB.Text = "排列图标"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        '
        'tsmHelp
        '
        Me.tsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmBZZT, Me.ToolStripMenuItem11, Me.tsmAbout})
        Me.tsmHelp.Name = "tsmHelp"
        Me.tsmHelp.Text = "帮助(&H)"
        '
        'tsmBZZT
        '
        Me.tsmBZZT.Name = "tsmBZZT"
        Me.tsmBZZT.Text = "帮助主题"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        '
        'tsmAbout
        '
        Me.tsmAbout.Name = "tsmAbout"
        Me.tsmAbout.Text = "关于"
        '
        'Tools
        '
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbYELH, Me.tsbSFGL, Me.tsbXMSZ, Me.ToolStripSeparator2, Me.tsbKQDJ, Me.tsbSRCX, Me.tsbBZSP, Me.ToolStripSeparator3, Me.tsbMsg, Me.tsbLRFY, Me.ToolStripSeparator4, Me.tsbBak, Me.tsbCale, Me.tsbVideo, Me.ToolStripSeparator7, Me.tsbExit})
        Me.Tools.Location = New System.Drawing.Point(0, 25)
        Me.Tools.Name = "Tools"
        Me.Tools.Size = New System.Drawing.Size(1000, 25)
        Me.Tools.Text = "Tools"
        '
        'tsbYELH
        '
        Me.tsbYELH.Name = "tsbYELH"
        Me.tsbYELH.Text = "幼儿查询"
        '
        'tsbSFGL
        '
        Me.tsbSFGL.Name = "tsbSFGL"
        Me.tsbSFGL.Text = "幼儿收费"
        '
        'tsbXMSZ
        '
        Me.tsbXMSZ.Name = "tsbXMSZ"
        Me.tsbXMSZ.Text = "收费项目"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'tsbKQDJ
        '
        Me.tsbKQDJ.Name = "tsbKQDJ"
        Me.tsbKQDJ.Text = "考勤登记"
        '
        'tsbSRCX
        '
        Me.tsbSRCX.Name = "tsbSRCX"
        Me.tsbSRCX.Text = "生日查询"
        '
        'tsbBZSP
        '
        Me.tsbBZSP.Name = "tsbBZSP"
        Me.tsbBZSP.Text = "本周食谱"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'tsbMsg
        '
        Me.tsbMsg.Name = "tsbMsg"
        Me.tsbMsg.Text = "短信息"
        '
        'tsbLRFY
        '
        Me.tsbLRFY.Name = "tsbLRFY"
        Me.tsbLRFY.Text = "录入费用"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'tsbBak
        '
        Me.tsbBak.Name = "tsbBak"
        Me.tsbBak.Text = "备份"
        '
        'tsbCale
        '
        Me.tsbCale.Name = "tsbCale"
        Me.tsbCale.Text = "计算器"
        '
        'tsbVideo
        '
        Me.tsbVideo.Name = "tsbVideo"
        Me.tsbVideo.Text = "视频"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'tsbExit
        '
        Me.tsbExit.Name = "tsbExit"
        Me.tsbExit.Text = "退出"
        '
        'stsZT
        '
        Me.stsZT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbUser, Me.tslReg, Me.tslIE, Me.tslUnit, Me.tslInfo, Me.tslTime})
        Me.stsZT.Location = New System.Drawing.Point(0, 678)
        Me.stsZT.Name = "stsZT"
        Me.stsZT.Size = New System.Drawing.Size(1000, 22)
        Me.stsZT.Text = "stsZT"
        '
        'tsbUser
        '
        Me.tsbUser.Name = "tsbUser"
        Me.tsbUser.Text = "当前用户："
        '
        'tslReg
        '
        Me.tslReg.Name = "tslReg"
        Me.tslReg.Text = ""
        '
        'tslIE
        '
        Me.tslIE.Name = "tslIE"
        Me.tslIE.Text = ""
        '
        'tslUnit
        '
        Me.tslUnit.Name = "tslUnit"
        Me.tslUnit.Text = ""
        '
        'tslInfo
        '
        Me.tslInfo.Name = "tslInfo"
        Me.tslInfo.Text = ""
        Me.tslInfo.Spring = True
        '
        'tslTime
        '
        Me.tslTime.Name = "tslTime"
        Me.tslTime.Text = ""
        '
        'TabLeft
        '
        Me.TabLeft.Controls.Add(Me.TabXX)
        Me.TabLeft.Controls.Add(Me.TabET)
        Me.TabLeft.Controls.Add(Me.TabSP)
        Me.TabLeft.Controls.Add(Me.TabJK)
        Me.TabLeft.Controls.Add(Me.TabPJGL)
        Me.TabLeft.Controls.Add(Me.TabCW)
        Me.TabLeft.Controls.Add(Me.TabJG)
        Me.TabLeft.Controls.Add(Me.TabWZ)
        Me.TabLeft.Controls.Add(Me.TabXT)
        Me.TabLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.TabLeft.Multiline = True
        Me.TabLeft.Name = "TabLeft"
        Me.TabLeft.SelectedIndex = 0
        Me.TabLeft.Size = New System.Drawing.Size(200, 600)
        '
        'TabXX
        '
        Me.TabXX.Controls.Add(Me.trvXX)
        Me.TabXX.Name = "TabXX"
        Me.TabXX.Text = "学校"
        Me.TabXX.UseVisualStyleBackColor = True
        '
        'trvXX
        '
        Me.trvXX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvXX.HideSelection = False
        Me.trvXX.Name = "trvXX"
        Me.trvXX.Nodes.Add("tsmSchool", "学校信息").Tag = Me.tsmSchool
        Me.trvXX.Nodes.Add("tsmNJSZ", "年级设置").Tag = Me.tsmNJSZ
        Me.trvXX.Nodes.Add("tsmBJSZ", "班级设置").Tag = Me.tsmBJSZ
        Me.trvXX.Nodes.Add("tsmBMSZ", "部门设置").Tag = Me.tsmBMSZ
        Me.trvXX.Nodes.Add("tsmKCSZ", "课程设置").Tag = Me.tsmKCSZ
        Me.trvXX.Nodes.Add("tsmXYRJ", "校园日记").Tag = Me.tsmXYRJ
        Me.trvXX.Nodes.Add("tsmJZH", "家长会").Tag = Me.tsmJZH
        Me.trvXX.Nodes.Add("tsmHYJL", "会议记录").Tag = Me.tsmHYJL
        Me.trvXX.Nodes.Add("tsmXQJH", "学期计划").Tag = Me.tsmXQJH
        '
        'TabET
        '
        Me.TabET.Controls.Add(Me.trvET)
        Me.TabET.Name = "TabET"
        Me.TabET.Text = "儿童"
        Me.TabET.UseVisualStyleBackColor = True
        '
        'trvET
        '
        Me.trvET.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvET.HideSelection = False
        Me.trvET.Name = "trvET"
        Me.trvET.Nodes.Add("tsmETGL", "儿童管理").Tag = Me.tsmETGL
        Me.trvET.Nodes.Add("tsmETCX", "儿童查询").Tag = Me.tsmETCX
        Me.trvET.Nodes.Add("tsmETSR", "儿童生日").Tag = Me.tsmETSR
        Me.trvET.Nodes.Add("tsmKQDJ", "考勤登记").Tag = Me.tsmKQDJ
        '
        'TabSP
        '
        Me.TabSP.Controls.Add(Me.trvSP)
        Me.TabSP.Name = "TabSP"
        Me.TabSP.Text = "食谱"
        Me.TabSP.UseVisualStyleBackColor = True
        '
        'trvSP
        '
        Me.trvSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvSP.HideSelection = False
        Me.trvSP.Name = "trvSP"
        Me.trvSP.Nodes.Add("tsmCMGL", "菜名管理").Tag = Me.tsmCMGL
        Me.trvSP.Nodes.Add("tsmSPAP", "食谱安排").Tag = Me.tsmSPAP
        Me.trvSP.Nodes.Add("tsmBZSP", "本周食谱").Tag = Me.tsmBZSP
        '
        'TabJK
        '
        Me.TabJK.Controls.Add(Me.trvJK)
        Me.TabJK.Name = "TabJK"
        Me.TabJK.Text = "健康"
        Me.TabJK.UseVisualStyleBackColor = True
        '
        'trvJK
        '
        Me.trvJK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvJK.HideSelection = False
        Me.trvJK.Name = "trvJK"
        Me.trvJK.Nodes.Add("tsmJBDJ", "疾病登记").Tag = Me.tsmJBDJ
        Me.trvJK.Nodes.Add("tsmETTJ", "儿童体检").Tag = Me.tsmETTJ
        Me.trvJK.Nodes.Add("tsmTJJL", "体检记录").Tag = Me.tsmTJJL
        Me.trvJK.Nodes.Add("tsmYMJZ", "疫苗接种").Tag = Me.tsmYMJZ
        Me.trvJK.Nodes.Add("tsmJZJL", "接种记录").Tag = Me.tsmJZJL
        '
        'TabPJGL
        '
        Me.TabPJGL.Controls.Add(Me.trvPJ)
        Me.TabPJGL.Name = "TabPJGL"
        Me.TabPJGL.Text = "评价"
        Me.TabPJGL.UseVisualStyleBackColor = True
        '
        'trvPJ
        '
        Me.trvPJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvPJ.HideSelection = False
        Me.trvPJ.Name = "trvPJ"
        Me.trvPJ.Nodes.Add("tsmCJLR", "成绩录入").Tag = Me.tsmCJLR
        Me.trvPJ.Nodes.Add("tsmCJCX", "成绩查询").Tag = Me.tsmCJCX
        Me.trvPJ.Nodes.Add("tsmPJNR", "评价内容").Tag = Me.tsmPJNR
        Me.trvPJ.Nodes.Add("tsmZHPJ", "综合评价").Tag = Me.tsmZHPJ
        Me.trvPJ.Nodes.Add("tsmPJCX", "评价查询").Tag = Me.tsmPJCX
        Me.trvPJ.Nodes.Add("tsmETJC", "儿童奖惩").Tag = Me.tsmETJC
        '
        'TabCW
        '
        Me.TabCW.Controls.Add(Me.trvCW)
        Me.TabCW.Name = "TabCW"
        Me.TabCW.Text = "财务"
        Me.TabCW.UseVisualStyleBackColor = True
        '
        'trvCW
        '
        Me.trvCW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvCW.HideSelection = False
        Me.trvCW.Name = "trvCW"
        Me.trvCW.Nodes.Add("tsmYESF", "幼儿收费").Tag = Me.tsmYESF
        Me.trvCW.Nodes.Add("tsmSFXM", "收费项目").Tag = Me.tsmSFXM
        Me.trvCW.Nodes.Add("tsmFYSZ", "费用设置").Tag = Me.tsmFYSZ
        Me.trvCW.Nodes.Add("tsmFYLR", "费用录入").Tag = Me.tsmFYLR
        Me.trvCW.Nodes.Add("tsmJFMX", "缴费明细").Tag = Me.tsmJFMX
        Me.trvCW.Nodes.Add("tsmJBCX", "缴费查询").Tag = Me.tsmJBCX
        Me.trvCW.Nodes.Add("tsmSFMX", "收费明细").Tag = Me.tsmSFMX
        Me.trvCW.Nodes.Add("tsmQFJL", "欠费记录").Tag = Me.tsmQFJL
        Me.trvCW.Nodes.Add("tsmYSK", "应收款").Tag = Me.tsmYSK
        Me.trvCW.Nodes.Add("tsmWSK", "未收款").Tag = Me.tsmWSK
        Me.trvCW.Nodes.Add("tsmSKTJ", "收款统计").Tag = Me.tsmSKTJ
        Me.trvCW.Nodes.Add("tsmBBCX", "报表查询").Tag = Me.tsmBBCX
        Me.trvCW.Nodes.Add("tsmXMCX", "姓名查询").Tag = Me.tsmXMCX
        Me.trvCW.Nodes.Add("tsmSFXMCX", "收费项目查询").Tag = Me.tsmSFXMCX
        Me.trvCW.Nodes.Add("tsmSZXM", "收支项目").Tag = Me.tsmSZXM
        Me.trvCW.Nodes.Add("tsmSZDJ", "收支登记").Tag = Me.tsmSZDJ
        Me.trvCW.Nodes.Add("tsmSZCX", "收支查询").Tag = Me.tsmSZCX
        Me.trvCW.Nodes.Add("tsmJZSH", "记账审核").Tag = Me.tsmJZSH
        Me.trvCW.Nodes.Add("tsmJDDJ", "借贷登记").Tag = Me.tsmJDDJ
        Me.trvCW.Nodes.Add("tsmJDCX", "借贷查询").Tag = Me.tsmJDCX
        Me.trvCW.Nodes.Add("tsmJGGZ", "教工工资").Tag = Me.tsmJGGZ
        Me.trvCW.Nodes.Add("tsmGZBZ", "工资标准").Tag = Me.tsmGZBZ
        Me.trvCW.Nodes.Add("tsmGZCX", "工资查询").Tag = Me.tsmGZCX
        Me.trvCW.Nodes.Add("tsmJSRGL", "接送人管理").Tag = Me.tsmJSRGL
        Me.trvCW.Nodes.Add("tsmJSRYJ", "经手人移交").Tag = Me.tsmJSRYJ
        Me.trvCW.Nodes.Add("tsmJSRCX", "移交查询").Tag = Me.tsmJSRCX
        Me.trvCW.Nodes.Add("tsmCFGL", "催费管理").Tag = Me.tsmCFGL
        Me.trvCW.Nodes.Add("tsmMsg", "短信息").Tag = Me.tsmMsg
        '
        'TabJG
        '
        Me.TabJG.Controls.Add(Me.trvJG)
        Me.TabJG.Name = "TabJG"
        Me.TabJG.Text = "教工"
        Me.TabJG.UseVisualStyleBackColor = True
        '
        'trvJG
        '
        Me.trvJG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvJG.HideSelection = False
        Me.trvJG.Name = "trvJG"
        Me.trvJG.Nodes.Add("tsmJGDA", "教工档案").Tag = Me.tsmJGDA
        Me.trvJG.Nodes.Add("tsmJGKQ", "教工考勤").Tag = Me.tsmJGKQ
        Me.trvJG.Nodes.Add("tsmJGPX", "教工培训").Tag = Me.tsmJGPX
        Me.trvJG.Nodes.Add("tsmJGJC", "教工奖惩").Tag = Me.tsmJGJC
        '
        'TabWZ
        '
        Me.TabWZ.Controls.Add(Me.trvWZ)
        Me.TabWZ.Name = "TabWZ"
        Me.TabWZ.Text = "物资"
        Me.TabWZ.UseVisualStyleBackColor = True
        '
        'trvWZ
        '
        Me.trvWZ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvWZ.HideSelection = False
        Me.trvWZ.Name = "trvWZ"
        Me.trvWZ.Nodes.Add("tsmWZKF", "仓库设置").Tag = Me.tsmWZKF
        Me.trvWZ.Nodes.Add("tsmWZML", "物资目录").Tag = Me.tsmWZML
        Me.trvWZ.Nodes.Add("tsmGHDW", "供货单位").Tag = Me.tsmGHDW
        Me.trvWZ.Nodes.Add("tsmLYDW", "领用单位").Tag = Me.tsmLYDW
        Me.trvWZ.Nodes.Add("tsmWZRK", "物资入库").Tag = Me.tsmWZRK
        Me.trvWZ.Nodes.Add("tsmWZCK", "物资出库").Tag = Me.tsmWZCK
        Me.trvWZ.Nodes.Add("tsmPYPK", "盘盈盘亏").Tag = Me.tsmPYPK
        Me.trvWZ.Nodes.Add("tsmRKCX", "入库查询").Tag = Me.tsmRKCX
        Me.trvWZ.Nodes.Add("tsmCKCX", "出库查询").Tag = Me.tsmCKCX
        Me.trvWZ.Nodes.Add("tsmKCCX", "库存查询").Tag = Me.tsmKCCX
        Me.trvWZ.Nodes.Add("tsmSYCX", "损益查询").Tag = Me.tsmSYCX
        Me.trvWZ.Nodes.Add("tsmWZMX", "物资明细").Tag = Me.tsmWZMX
        Me.trvWZ.Nodes.Add("tsmSJZD_WZ", "数据字典").Tag = Me.tsmSJZD_WZ
        '
        'TabXT
        '
        Me.TabXT.Controls.Add(Me.trvGL)
        Me.TabXT.Name = "TabXT"
        Me.TabXT.Text = "系统"
        Me.TabXT.UseVisualStyleBackColor = True
        '
        'trvGL
        '
        Me.trvGL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvGL.HideSelection = False
        Me.trvGL.Name = "trvGL"
        Me.trvGL.Nodes.Add("tsmYHGL", "用户管理").Tag = Me.tsmYHGL
        Me.trvGL.Nodes.Add("tsmQXFP", "权限分配").Tag = Me.tsmQXFP
        Me.trvGL.Nodes.Add("tsmCZRZ", "操作日志").Tag = Me.tsmCZRZ
        Me.trvGL.Nodes.Add("tsmXTXX", "系统选项").Tag = Me.tsmXTXX
        Me.trvGL.Nodes.Add("tsmSJZD", "数据字典").Tag = Me.tsmSJZD
        Me.trvGL.Nodes.Add("tsmGNMK", "功能模块").Tag = Me.tsmGNMK
        Me.trvGL.Nodes.Add("tsmSwitch", "切换账套").Tag = Me.tsmSwitch
        Me.trvGL.Nodes.Add("tsmBF", "数据备份").Tag = Me.tsmBF
        Me.trvGL.Nodes.Add("tsmCSH", "数据初始化").Tag = Me.tsmCSH
        Me.trvGL.Nodes.Add("tsmReg", "软件注册").Tag = Me.tsmReg
        '
        'Splitter1
        '
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 600)
        '
        'notify
        '
        Me.notify.Text = "幼儿园管理系统"
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        '
        'TimeNow
        '
        Me.TimeNow.Interval = 1000
        '
        'TimeJM
        '
        Me.TimeJM.Interval = 1000
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.TabLeft)
        Me.Controls.Add(Me.stsZT)
        Me.Controls.Add(Me.Tools)
        Me.Controls.Add(Me.MenuInfo)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuInfo
        Me.Name = "FrmMain"
        Me.Text = "幼儿园管理系统"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuInfo.ResumeLayout(False)
        Me.MenuInfo.PerformLayout()
        Me.stsZT.ResumeLayout(False)
        Me.stsZT.PerformLayout()
        Me.Tools.ResumeLayout(False)
        Me.Tools.PerformLayout()
        Me.TabXX.ResumeLayout(False)
        Me.TabET.ResumeLayout(False)
        Me.TabSP.ResumeLayout(False)
        Me.TabJK.ResumeLayout(False)
        Me.TabPJGL.ResumeLayout(False)
        Me.TabCW.ResumeLayout(False)
        Me.TabJG.ResumeLayout(False)
        Me.TabWZ.ResumeLayout(False)
        Me.TabXT.ResumeLayout(False)
        Me.TabLeft.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuInfo As System.Windows.Forms.MenuStrip
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents tsmSystem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmWindows As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmXGMM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmYHGL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmQXFP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmXTXX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSPPP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCZPP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPLTB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmBZZT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbUser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslReg As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslIE As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslUnit As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslTime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbYELH As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSFGL As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbXMSZ As System.Windows.Forms.ToolStripButton
    Friend WithEvents TimeNow As System.Windows.Forms.Timer
    Friend WithEvents tsbExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCale As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmBF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbBak As System.Windows.Forms.ToolStripButton
    Friend WithEvents TimeJM As System.Windows.Forms.Timer
    Friend WithEvents tsmSP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCMGL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSPAP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmBZSP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSJZD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSchool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmXXSZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmNJSZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmBJSZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmBMSZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmKCSZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmXYRJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJZH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmHYJL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmXQJH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJG As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJGDA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmJGKQ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJGPX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJGJC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmET As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmETGL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmETCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmETSR As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents notify As System.Windows.Forms.NotifyIcon
    Friend WithEvents tsmPJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCJLR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCJCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmPJNR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmZHPJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPJCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmETJC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmETTJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJBDJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmYMJZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmTJJL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJZJL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJBCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCW As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmYESF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJGGZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJDDJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJSRYJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSZDJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmGZBZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSZXM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmSFXM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmBBCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSKTJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmXMCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSFXMCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJFMX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmSFMX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmQFJL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmYSK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJSRGL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmJZSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmZTL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmContrl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tslInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsmBBSJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCZRZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmGNMK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents TabXT As System.Windows.Forms.TabPage
    Friend WithEvents trvGL As System.Windows.Forms.TreeView
    Friend WithEvents TabSP As System.Windows.Forms.TabPage
    Friend WithEvents trvSP As System.Windows.Forms.TreeView
    Friend WithEvents TabJK As System.Windows.Forms.TabPage
    Friend WithEvents trvJK As System.Windows.Forms.TreeView
    Friend WithEvents TabPJGL As System.Windows.Forms.TabPage
    Friend WithEvents trvPJ As System.Windows.Forms.TreeView
    Friend WithEvents TabCW As System.Windows.Forms.TabPage
    Friend WithEvents trvCW As System.Windows.Forms.TreeView
    Friend WithEvents TabET As System.Windows.Forms.TabPage
    Friend WithEvents trvET As System.Windows.Forms.TreeView
    Friend WithEvents TabJG As System.Windows.Forms.TabPage
    Friend WithEvents trvJG As System.Windows.Forms.TreeView
    Friend WithEvents TabXX As System.Windows.Forms.TabPage
    Friend WithEvents trvXX As System.Windows.Forms.TreeView
    Friend WithEvents TabLeft As System.Windows.Forms.TabControl
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbKQDJ As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmKQDJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbSRCX As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbBZSP As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmMsg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbMsg As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmCFGL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJDCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSZCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmGZCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJSRCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbLRFY As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmWSK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmFYLR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmFYSZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSwitch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmQH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmWZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmWZKF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmWZML As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tls1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmGHDW As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmLYDW As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tls2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmWZCK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmWZRK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPYPK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tls3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmRKCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCKCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmKCCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tls4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmSYCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmWZMX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabWZ As System.Windows.Forms.TabPage
    Friend WithEvents trvWZ As System.Windows.Forms.TreeView
    Friend WithEvents tsmSJZD_WZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmReg As System.Windows.Forms.ToolStripMenuItem
#End Region
End Class
