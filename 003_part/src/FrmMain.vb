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
    Private Sub mnuCascade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' LayoutMdi arranges only this form's MDI child windows; with none open it does nothing.
        Me.LayoutMdi(MdiLayout.Cascade) ' 层叠
    End Sub

    Private Sub mnuTileHorizontal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.TileHorizontal) ' 水平平铺
    End Sub

    Private Sub mnuTileVertical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.TileVertical) ' 垂直平铺
    End Sub

    Private Sub mnuArrangeIcons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' ArrangeIcons moves only minimized child windows; the others keep their place.
        Me.LayoutMdi(MdiLayout.ArrangeIcons) ' 排列图标
    End Sub

    ''' <summary>
    ''' Close raises FormClosing on the open child windows and on this form, and any of them can
    ''' cancel it.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub mnuToolbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ToggleToolbar()
    End Sub

    ''' <summary>
    ''' Selecting a tree node and clicking the matching menu item both go through the same Show
    ''' method, so the two routes open a module the same way.
    ''' </summary>
    Private Sub trvSP_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ShowSPModule()
    End Sub

    Private Sub tsmSP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowSPModule()
    End Sub

    Private Sub trvJK_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ShowJKModule()
    End Sub

    Private Sub tsmJK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowJKModule()
    End Sub

    Private Sub trvPJ_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ShowPJModule()
    End Sub

    Private Sub trvET_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ShowETModule()
    End Sub

    Private Sub tsmET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowETModule()
    End Sub

    Private Sub tsmPJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowPJModule()
    End Sub

    Private Sub trvCW_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ShowCWModule()
    End Sub

    Private Sub tsmCW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowCWModule()
    End Sub

    Private Sub trvJG_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ShowJGModule()
    End Sub

    Private Sub tsmJG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowJGModule()
    End Sub

    Private Sub trvXX_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ShowXXModule()
    End Sub


    Private Sub tsmXXSZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowXXModule()
    End Sub

    Private Sub trvWZ_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ShowWZModule()
    End Sub


    Private Sub tsmWZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowWZModule()
    End Sub

    ''' <summary>
    ''' The menu handlers pass Nothing for sender and e, so every ToolAction handler they call must
    ''' work without reading either argument.
    ''' </summary>
    Private Sub MenuAction1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolAction1_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAction2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolAction2_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAction3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolAction3_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAction4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolAction4_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAction5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolAction5_Click(Nothing, Nothing)
    End Sub


    Private Sub MenuAction6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolAction6_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAction7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolAction7_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAction8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolAction8_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAction9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolAction9_Click(Nothing, Nothing)
    End Sub

    Private Sub trvGL_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ShowGLModule()
    End Sub

    Private Sub tsmView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowGLModule()
    End Sub

    Private Sub MenuAction10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolAction10_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The shared constructor runs once, before the first instance is created or any shared member
    ''' such as DevicePath is used, so ZalbeRa.Startup runs ahead of everything else in this form.
    ''' </summary>
    Shared Sub New()
        ZalbeRa.Startup()
    End Sub

End Class
