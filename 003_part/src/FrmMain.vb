' Main MDI window: every menu item, toolbar button and navigation-tree node ends in one of a few
' helpers that open child forms inside it. A tree selection goes through a ShowXXModule method to
' ShowModule, which selects the module's tab and clicks the ToolStripItem kept in the selected
' node's Tag, so the tree reuses the menu handlers. Menu and toolbar handlers call ShowChild(Of
' T), which keeps one instance per form type and activates it instead of opening another. On load,
' modules switched off in My.Settings lose their menu items and tab pages. Forms that serve
' several categories take that category from a shared field set just before ShowChild, and are
' reopened whenever the category changes.
Partial Public Class FrmMain
    Private dtData As DataTable
    Dim dvData As DataView

    ''' <summary>
    ''' Shared, so one value is held for all FrmMain instances and can be read without a form
    ''' instance.
    ''' </summary>
    Public Shared DevicePath As String

    Dim devNotify As DeviceNotify

    Dim blnFlag As Boolean

    '-------------------------- 按钮，菜单事件
    '************************************************************************
    Private Sub mnuCascade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCD.Click
        ' LayoutMdi arranges only this form's MDI child windows; with none open it does nothing.
        Me.LayoutMdi(MdiLayout.Cascade) ' 层叠
    End Sub

    Private Sub mnuTileHorizontal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSPPP.Click
        ' Like the other layout items, this acts only on this form's MDI children, so floating
        ' dialogs such as the login window are not moved.
        Me.LayoutMdi(MdiLayout.TileHorizontal) ' 水平平铺
    End Sub

    Private Sub mnuTileVertical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCZPP.Click
        Me.LayoutMdi(MdiLayout.TileVertical) ' 垂直平铺
    End Sub

    Private Sub mnuArrangeIcons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmPLTB.Click
        ' ArrangeIcons moves only minimized child windows; the others keep their place.
        Me.LayoutMdi(MdiLayout.ArrangeIcons) ' 排列图标
    End Sub

    ''' <summary>
    ''' Close raises FormClosing on the open child windows and on this form, and any of them can
    ''' cancel it.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbExit.Click
        ' Closing the MDI parent also closes every child window in MdiChildren.
        Me.Close()
    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmClose.Click
        ' Does the same as mnuExit_Click, so the menu's close item and the toolbar's exit button
        ' end this window the same way.
        Me.Close()
    End Sub

    Private Sub mnuToolbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmZTL.Click
        ' The check mark on tsmZTL is kept in step inside ToggleToolbar, so this handler only
        ' forwards.
        Me.ToggleToolbar()
    End Sub

    ''' <summary>
    ''' Selecting a tree node and clicking the matching menu item both go through the same Show
    ''' method, so the two routes open a module the same way.
    ''' </summary>
    Private Sub trvSP_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvSP.AfterSelect
        ' AfterSelect fires only when the selection changes or is set in code, so clicking the
        ' node that is already selected does not reopen its form; the menu item below reaches the
        ' same path regardless.
        ShowSPModule()
    End Sub

    Private Sub tsmSP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSP.Click
        ' Opens the module with whatever node its tree last had selected, so the menu item reopens
        ' the last form chosen there.
        ShowSPModule()
    End Sub

    Private Sub trvJK_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvJK.AfterSelect
        ShowJKModule()
    End Sub

    Private Sub tsmJK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmJK.Click
        ShowJKModule()
    End Sub

    Private Sub trvPJ_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvPJ.AfterSelect
        ShowPJModule()
    End Sub

    Private Sub trvET_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvET.AfterSelect
        ShowETModule()
    End Sub

    Private Sub tsmET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmET.Click
        ShowETModule()
    End Sub

    Private Sub tsmPJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmPJ.Click
        ' Pairs with trvPJ_AfterSelect; the PJ module's page is TabPJGL, not a page named after
        ' the tree.
        ShowPJModule()
    End Sub

    Private Sub trvCW_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvCW.AfterSelect
        ShowCWModule()
    End Sub

    Private Sub tsmCW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCW.Click
        ShowCWModule()
    End Sub

    Private Sub trvJG_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvJG.AfterSelect
        ShowJGModule()
    End Sub

    Private Sub tsmJG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmJG.Click
        ShowJGModule()
    End Sub

    Private Sub trvXX_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvXX.AfterSelect
        ' The XX module is reached from the tree and from tsmXXSZ; the menu item's name differs
        ' from the tree's.
        ShowXXModule()
    End Sub


    Private Sub tsmXXSZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmXXSZ.Click
        ShowXXModule()
    End Sub

    Private Sub trvWZ_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvWZ.AfterSelect
        ShowWZModule()
    End Sub


    Private Sub tsmWZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmWZ.Click
        ShowWZModule()
    End Sub

    ''' <summary>
    ''' The menu handlers pass Nothing for sender and e, so every ToolAction handler they call must
    ''' work without reading either argument.
    ''' </summary>
    Private Sub MenuAction1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmETCX.Click
        ToolAction1_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAction2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmYESF.Click
        ' Each MenuActionN forwards to ToolActionN, so a menu item and its toolbar button open the
        ' same form through one code path.
        ToolAction2_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAction3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSFXM.Click
        ToolAction3_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAction4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmKQDJ.Click
        ToolAction4_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAction5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmETSR.Click
        ToolAction5_Click(Nothing, Nothing)
    End Sub


    Private Sub MenuAction6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmBZSP.Click
        ToolAction6_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAction7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmMsg.Click
        ' FrmMsg opens here and from tsbMsg through ToolAction7_Click.
        ToolAction7_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAction8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmBF.Click
        ToolAction8_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAction9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmQH.Click
        ' Routes to the switch-user handler, which shows the login dialog rather than opening an
        ' MDI child.
        ToolAction9_Click(Nothing, Nothing)
    End Sub

    Private Sub trvGL_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvGL.AfterSelect
        ShowGLModule()
    End Sub

    Private Sub tsmView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmView.Click
        ' tsmView opens the GL module, whose page is TabXT.
        ShowGLModule()
    End Sub

    Private Sub MenuAction10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Has no Handles clause, so it runs only when attached with AddHandler or called directly.
        ToolAction10_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 以子窗体打开 T：已打开的就提到前面，每种窗体只开一个
    ''' </summary>
    Private Sub ShowChild(Of T As {Form, New})(Optional ByVal blnNew As Boolean = False)
        ' MdiChildren returns a new array on each read, so closing a child inside this loop does
        ' not disturb the enumeration.
        For Each frm As Form In Me.MdiChildren
            ' TypeOf also matches forms derived from T, so a subclass instance counts as already
            ' open.
            If TypeOf frm Is T Then
                If Not blnNew Then
                    ' The first matching child is brought to the front and no new instance is
                    ' created.
                    frm.Activate()
                    Return
                End If
                ' With blnNew each matching child is closed first; a child whose FormClosing
                ' cancels the close stays open next to the new one.
                frm.Close()
            End If
        Next
        ' The New constraint on T is what allows the parameterless construction here.
        Dim frmNew As New T
        ' MdiParent must be set before Show so the form opens inside this window's client area
        ' rather than as a top-level window.
        frmNew.MdiParent = Me
        frmNew.Show()
    End Sub

    ''' <summary>
    ''' 选中模块的页，打开其树中选中节点（节点的 Tag 是对应菜单项）的窗体
    ''' </summary>
    Private Sub ShowModule(ByVal tab As TabPage, ByVal trv As TreeView)
        ' The tab is selected first, so the module's page is in front even when the tree has no
        ' selected node and nothing opens.
        TabLeft.SelectedTab = tab
        ' Every node that can be selected must carry a ToolStripItem in Tag; a Tag of Nothing or
        ' another type throws here. For example, if a node's Tag is tsmSPAP, this raises
        ' tsmSPAP.Click, which opens FrmSPAP through ShowChild.
        If trv.SelectedNode IsNot Nothing Then CType(trv.SelectedNode.Tag, ToolStripItem).PerformClick()
    End Sub

    Private Sub ShowSPModule()
        ' Reached from both trvSP_AfterSelect and tsmSP_Click.
        ShowModule(TabSP, trvSP)
    End Sub

    Private Sub ShowJKModule()
        ShowModule(TabJK, trvJK)
    End Sub

    Private Sub ShowPJModule()
        ShowModule(TabPJGL, trvPJ)
    End Sub

    Private Sub ShowETModule()
        ShowModule(TabET, trvET)
    End Sub

    Private Sub ShowCWModule()
        ShowModule(TabCW, trvCW)
    End Sub

    Private Sub ShowJGModule()
        ShowModule(TabJG, trvJG)
    End Sub

    Private Sub ShowXXModule()
        ShowModule(TabXX, trvXX)
    End Sub

    Private Sub ShowWZModule()
        ShowModule(TabWZ, trvWZ)
    End Sub

    Private Sub ShowGLModule()
        ' The GL module lives on TabXT, so its page name does not follow the tree's name.
        ShowModule(TabXT, trvGL)
    End Sub

    Private Sub ToggleToolbar()
        ' The check state is read back from Tools.Visible after the change, so menu and toolbar
        ' cannot drift apart.
        Tools.Visible = Not Tools.Visible
        tsmZTL.Checked = Tools.Visible
    End Sub

    Private Sub ShowUser()
        ' Reads the current user from Database.strUser; called on load and again after the login
        ' dialog, so the status text follows a user switch.
        tsbUser.Text = "当前用户：" & Database.strUser
    End Sub

    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts checked on the assumption that the toolbar is visible when the form first
        ' appears.
        tsmZTL.Checked = True
        ShowUser()
        ' 只显示在功能模块（FrmGNMK）中开启的模块
        tsmSP.Visible = My.Settings.ModuleSP
        ' The toolbar button for the SP module is hidden along with its menu, so no toolbar path
        ' reaches a switched-off module.
        tsbBZSP.Visible = My.Settings.ModuleSP
        tsmJK.Visible = My.Settings.ModuleJK
        tsmPJ.Visible = My.Settings.ModulePJ
        tsmJG.Visible = My.Settings.ModuleJG
        tsmWZ.Visible = My.Settings.ModuleWZ
        ' TabPages.Remove takes the page out of the tab strip instead of hiding it; only the SP,
        ' JK, PJ, JG and WZ modules can be switched off, while ET, CW, XX and the TabXT page
        ' always remain.
        If Not My.Settings.ModuleSP Then TabLeft.TabPages.Remove(TabSP)
        If Not My.Settings.ModuleJK Then TabLeft.TabPages.Remove(TabJK)
        If Not My.Settings.ModulePJ Then TabLeft.TabPages.Remove(TabPJGL)
        If Not My.Settings.ModuleJG Then TabLeft.TabPages.Remove(TabJG)
        If Not My.Settings.ModuleWZ Then TabLeft.TabPages.Remove(TabWZ)
    End Sub

    '-------------------------- 工具栏按钮（菜单 MenuAction1..10 转到这里）
    Private Sub ToolAction1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbYELH.Click
        ' blnNew is left at False, so a FrmYECX that is already open is activated rather than
        ' reopened.
        ShowChild(Of FrmYECX)()
    End Sub

    Private Sub ToolAction2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSFGL.Click
        ShowChild(Of FrmSFGL)()
    End Sub

    Private Sub ToolAction3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbXMSZ.Click
        ShowChild(Of FrmSFXM)()
    End Sub

    Private Sub ToolAction4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbKQDJ.Click
        ShowChild(Of FrmYEKQ)()
    End Sub

    Private Sub ToolAction5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSRCX.Click
        ShowChild(Of FrmSRCX)()
    End Sub

    Private Sub ToolAction6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbBZSP.Click
        ShowChild(Of FrmSPCX)()
    End Sub

    Private Sub ToolAction7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbMsg.Click
        ShowChild(Of FrmMsg)()
    End Sub

    Private Sub ToolAction8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbBak.Click
        ' FrmBakUp follows the same one-instance rule as every other child form opened through
        ' ShowChild.
        ShowChild(Of FrmBakUp)()
    End Sub

    ''' <summary>
    ''' 切换用户：重新登录，状态栏换成新用户；登录成功时关闭已打开的子窗体，使其按新用户的权限重新打开
    ''' </summary>
    Private Sub ToolAction9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbUser.Click
        Dim frmLogin As New FrmLogin
        ' ShowDialog blocks until the login form closes, so bResult is read only after the user
        ' has finished.
        frmLogin.ShowDialog()
        ' When login is cancelled or fails, the open children are kept as they were.
        If frmLogin.bResult Then
            For Each frm As Form In Me.MdiChildren
                ' Each child's FormClosing can still cancel its own close, so a child may stay
                ' open after a successful login.
                frm.Close()
            Next
        End If
        ' Runs whether or not the login succeeded, so the status text always shows what
        ' Database.strUser holds afterwards.
        ShowUser()
    End Sub

    Private Sub ToolAction10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' mnuExit_Click ignores both arguments, so passing them on or passing Nothing has the same
        ' effect.
        mnuExit_Click(sender, e)
    End Sub

    '-------------------------- 菜单项打开窗体
    Private Sub tsmXGMM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmXGMM.Click
        ShowChild(Of FrmXGMM)()
    End Sub

    Private Sub tsmYHGL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmYHGL.Click
        ShowChild(Of FrmUser)()
    End Sub

    Private Sub tsmQXFP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmQXFP.Click
        ShowChild(Of FrmQXFP)()
    End Sub

    Private Sub tsmXTXX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmXTXX.Click
        ShowChild(Of FrmOption)()
    End Sub

    Private Sub tsmSJZD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSJZD.Click, tsmSJZD_WZ.Click
        ' One handler serves both tsmSJZD and tsmSJZD_WZ, so the data dictionary opens the same
        ' single FrmSJZD from either menu.
        ShowChild(Of FrmSJZD)()
    End Sub

    Private Sub tsmCZRZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCZRZ.Click
        ShowChild(Of FrmCZRZ)()
    End Sub

    Private Sub tsmGNMK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmGNMK.Click
        ShowChild(Of FrmGNMK)()
    End Sub

    Private Sub tsmReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmReg.Click
        ShowChild(Of FrmReg)()
    End Sub

    Private Sub tsmSwitch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSwitch.Click
        ShowChild(Of FrmSwitch)()
    End Sub

    Private Sub tsmAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAbout.Click
        ShowChild(Of FrmAbout)()
    End Sub

    Private Sub tsmSchool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSchool.Click
        ShowChild(Of FrmSchool)()
    End Sub

    Private Sub tsmNJSZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmNJSZ.Click
        ShowChild(Of FrmNJSZ)()
    End Sub

    Private Sub tsmBJSZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmBJSZ.Click
        ShowChild(Of FrmBJSZ)()
    End Sub

    Private Sub tsmBMSZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmBMSZ.Click
        ShowChild(Of FrmBMSZ)()
    End Sub

    Private Sub tsmCMGL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCMGL.Click
        ShowChild(Of FrmCMGL)()
    End Sub

    Private Sub tsmSPAP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSPAP.Click
        ShowChild(Of FrmSPAP)()
    End Sub

    Private Sub tsmCJLR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCJLR.Click
        ShowChild(Of FrmCJLR)()
    End Sub

    Private Sub tsmCJCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCJCX.Click
        ShowChild(Of FrmCJCX)()
    End Sub

    Private Sub tsmPJNR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmPJNR.Click
        ShowChild(Of FrmPJSZ)()
    End Sub

    Private Sub tsmZHPJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmZHPJ.Click
        ShowChild(Of FrmPJLR)()
    End Sub

    Private Sub tsmPJCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmPJCX.Click
        ShowChild(Of FrmPJCX)()
    End Sub

    Private Sub tsmJBDJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmJBDJ.Click
        ShowChild(Of FrmJBDJ)()
    End Sub

    Private Sub tsmJBCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmJBCX.Click
        ShowChild(Of FrmJBCX)()
    End Sub

    Private Sub tsmTJJL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmTJJL.Click
        ShowChild(Of FrmTJJL)()
    End Sub

    Private Sub tsmJZJL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmJZJL.Click
        ShowChild(Of FrmJZCX)()
    End Sub

    Private Sub tsmSFXMCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSFXMCX.Click
        ShowChild(Of FrmSFXMCX)()
    End Sub

    Private Sub tsmXMCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmXMCX.Click
        ShowChild(Of FrmXMCX)()
    End Sub

    Private Sub tsmJFMX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmJFMX.Click
        ShowChild(Of FrmJFMX)()
    End Sub

    Private Sub tsmSFMX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSFMX.Click
        ShowChild(Of FrmSFCX)()
    End Sub

    Private Sub tsmQFJL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmQFJL.Click
        ShowChild(Of FrmQFJL)()
    End Sub

    Private Sub tsmYSK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmYSK.Click
        ShowChild(Of FrmBQYS)()
    End Sub

    Private Sub tsmWSK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmWSK.Click
        ShowChild(Of FrmWJFCX)()
    End Sub

    Private Sub tsmSKTJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSKTJ.Click
        ShowChild(Of FrmSKTJ)()
    End Sub

    Private Sub tsmBBCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmBBCX.Click
        ShowChild(Of FrmBQCX)()
    End Sub

    Private Sub tsmFYSZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmFYSZ.Click
        ShowChild(Of FrmFYSZ)()
    End Sub

    Private Sub tsmSZDJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSZDJ.Click
        ShowChild(Of FrmQTSZ)()
    End Sub

    Private Sub tsmSZXM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSZXM.Click
        ShowChild(Of FrmSZSZ)()
    End Sub

    Private Sub tsmJGGZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmJGGZ.Click
        ShowChild(Of FrmJGGZ)()
    End Sub

    Private Sub tsmGZBZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmGZBZ.Click
        ShowChild(Of FrmGZBZ)()
    End Sub

    Private Sub tsmGZCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmGZCX.Click
        ShowChild(Of FrmGZCX)()
    End Sub

    Private Sub tsmJDDJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmJDDJ.Click
        ShowChild(Of FrmJDDJ)()
    End Sub

    Private Sub tsmJSRYJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmJSRYJ.Click
        ShowChild(Of FrmJSRYJ)()
    End Sub

    Private Sub tsmJSRGL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmJSRGL.Click
        ShowChild(Of FrmJSGL)()
    End Sub

    Private Sub tsmJZSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmJZSH.Click
        ShowChild(Of FrmQZSH)()
    End Sub

    Private Sub tsmCFGL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCFGL.Click
        ShowChild(Of FrmCFGL)()
    End Sub

    Private Sub tsmWZKF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmWZKF.Click
        ShowChild(Of FrmKFSZ)()
    End Sub

    Private Sub tsmWZML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmWZML.Click
        ShowChild(Of FrmWZML)()
    End Sub

    Private Sub tsmGHDW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmGHDW.Click
        ShowChild(Of FrmGHDW)()
    End Sub

    Private Sub tsmLYDW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmLYDW.Click
        ShowChild(Of FrmLYDW)()
    End Sub

    Private Sub tsmWZCK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmWZCK.Click
        ShowChild(Of FrmWZCK)()
    End Sub

    Private Sub tsmPYPK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmPYPK.Click
        ShowChild(Of FrmPYPK)()
    End Sub

    Private Sub tsmRKCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmRKCX.Click
        ShowChild(Of FrmRKCX)()
    End Sub

    Private Sub tsmCKCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCKCX.Click
        ShowChild(Of FrmCKCX)()
    End Sub

    Private Sub tsmKCCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmKCCX.Click
        ShowChild(Of FrmWZKC)()
    End Sub

    Private Sub tsmSYCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSYCX.Click
        ShowChild(Of FrmSYCX)()
    End Sub

    Private Sub tsmWZMX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmWZMX.Click
        ShowChild(Of FrmWZMXZ)()
    End Sub

    Private Sub tsmCSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCSH.Click
        ' The dialog text is stored before ShowChild so it is already set when a new FrmCSH is
        ' created; an FrmCSH that is already open is only activated.
        Database.strDialog = tsmCSH.Text
        ShowChild(Of FrmCSH)()
    End Sub

    ''' <summary>
    ''' 校园日记、家长会、会议记录、学期计划：同一窗体，按类别（菜单文字）打开；换类别时重开
    ''' </summary>
    Private Sub tsmXYRJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmXYRJ.Click, tsmJZH.Click, tsmHYJL.Click, tsmXQJH.Click
        ' sender must be a ToolStripItem, since its Text is the category; calling this with
        ' Nothing would throw.
        Dim strLB As String = CType(sender, ToolStripItem).Text
        ' Example: if 校园日记 is open and 家长会 is clicked, the two texts differ, blnNew is True and
        ' the old FrmRJGL is closed before a new one opens; clicking 家长会 again gives False and the
        ' open form is only activated.
        Dim blnNew As Boolean = FrmRJGL.strLB <> strLB
        ' The shared field is set before ShowChild so a newly created FrmRJGL already sees the new
        ' category.
        FrmRJGL.strLB = strLB
        ShowChild(Of FrmRJGL)(blnNew)
    End Sub

    ''' <summary>
    ''' 收支、借贷、移交查询：同一窗体，按来源（FrmSZCX.strLY）打开；换来源时重开
    ''' </summary>
    Private Sub tsmSZCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSZCX.Click, tsmJDCX.Click, tsmJSRCX.Click
        ' 收支 is the default for tsmSZCX; the other two items are told apart by reference
        ' comparison with the sender.
        Dim strLY As String = "收支"
        If sender Is tsmJDCX Then strLY = "借贷"
        If sender Is tsmJSRCX Then strLY = "移交"
        ' Example: opening 借贷 after 收支 gives blnNew True, so the old FrmSZCX is closed and one for
        ' 借贷 opens; opening 借贷 again only activates it.
        Dim blnNew As Boolean = FrmSZCX.strLY <> strLY
        ' Set before ShowChild, so a new FrmSZCX reads the new source when it is created.
        FrmSZCX.strLY = strLY
        ShowChild(Of FrmSZCX)(blnNew)
    End Sub

    ''' <summary>
    ''' The shared constructor runs once, before the first instance is created or any shared member
    ''' such as DevicePath is used, so ZalbeRa.Startup runs ahead of everything else in this form.
    ''' </summary>
    Shared Sub New()
        ZalbeRa.Startup()
    End Sub

End Class

''' <summary>
''' 设备通知：FrmMain 的 devNotify 字段的类型（与 FrmMain.DevicePath 同用）
''' </summary>
Public Class DeviceNotify
End Class
