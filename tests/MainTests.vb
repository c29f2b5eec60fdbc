Public Class MainTests

    ''' <summary>
    ''' A menu item and a tree node each open one MDI child of their form; the module's menu
    ''' selects its tab; the status bar shows the user; the toolbar toggles; exit closes.
    ''' </summary>
    <Fact()> _
    Public Sub MenuTreeAndToolbar()
        TestDb.Start()
        Database.strUser = "admin"
        Dim f As New FrmMain
        f.Show()
        Assert.Contains("admin", f.tsbUser.Text)

        f.tsmAbout.PerformClick()
        f.tsmAbout.PerformClick()
        Assert.Equal(1, f.MdiChildren.OfType(Of FrmAbout)().Count())

        f.trvXX.SelectedNode = f.trvXX.Nodes("tsmNJSZ")
        Assert.Same(f.TabXX, f.TabLeft.SelectedTab)
        Assert.Equal(1, f.MdiChildren.OfType(Of FrmNJSZ)().Count())
        f.TabLeft.SelectedTab = f.TabWZ
        f.tsmXXSZ.PerformClick()
        Assert.Same(f.TabXX, f.TabLeft.SelectedTab)
        Assert.Equal(1, f.MdiChildren.OfType(Of FrmNJSZ)().Count())

        f.tsmZTL.PerformClick()
        Assert.False(f.Tools.Visible)
        f.tsmZTL.PerformClick()
        Assert.True(f.Tools.Visible)

        f.tsbExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
