Public Class StartTests

    ''' <summary>
    ''' The program's start: settings give the connection string, and the login window is made.
    ''' </summary>
    <Fact()> _
    Public Sub StartShowsLogin()
        TestDb.Start()
        Dim users As Integer = -1
        Dialogs.OnForm = Sub(f)
                             If TypeOf f Is FrmLogin Then users = CType(f, FrmLogin).dgvInfo.Rows.Count : f.Close()
                         End Sub
        Program.Main()
        Dialogs.OnForm = Nothing
        Assert.True(users >= 1)
    End Sub

    <Fact()> _
    Public Sub LoginRightAndWrong()
        TestDb.Start()
        Dim login As New FrmLogin
        login.Show()
        Dialogs.Clear()
        login.txtName.Text = "admin"
        login.txtPwd.Text = "wrong"
        login.btnOk.PerformClick()
        Assert.False(login.bResult)
        Assert.Contains("用户名或密码错误！", Dialogs.Messages)
        login.txtName.Text = ""
        login.btnOk.PerformClick()
        Assert.Contains("请输入用户名！", Dialogs.Messages)
        login.txtName.Text = "admin"
        login.txtPwd.Text = "admin"
        login.btnOk.PerformClick()
        Assert.True(login.bResult)
        Assert.Equal("admin", Database.strUser)
    End Sub
End Class

Public Class DatabaseTests

    <Fact()> _
    Public Sub CreatingAnExistingDatabaseFails()
        TestDb.Start()
        Dialogs.Clear()
        Dim f As New FrmCreatDb
        f.Show()
        f.btnBegin.PerformClick()
        f.Close()
        Program.LoadConn()
        Assert.StartsWith("创建数据库失败", Dialogs.Messages.Single())
    End Sub

    ''' <summary>
    ''' A user without the right to a form gets its action buttons disabled; with it, or as admin, they stay.
    ''' 切换用户 closes the windows that the previous user opened, so that they open under the new user's rights.
    ''' </summary>
    <Fact()> _
    Public Sub RightsDisableActions()
        TestDb.Start()
        TestDb.Exec("delete from 系统_用户 where 用户名=@n", "@n", "权限测试")
        TestDb.Exec("insert into 系统_用户 (用户名, 密码) values (@n, @p)", "@n", "权限测试", "@p", "1")
        Dim id As String = CStr(TestDb.Table("select ID from 系统_用户 where 用户名=@n", "@n", "权限测试").Rows(0)(0))
        Try
            Database.strUser = "admin"
            Dim m As New FrmMain
            m.Show()
            m.tsmJBCX.PerformClick()
            Assert.True(m.MdiChildren.OfType(Of FrmJBCX)().Single().btnFind.Enabled)
            Dialogs.OnForm = Sub(frm)
                                 Dim login As FrmLogin = TryCast(frm, FrmLogin)
                                 If login Is Nothing OrElse login.bResult Then Return
                                 login.txtName.Text = "权限测试"
                                 login.txtPwd.Text = "1"
                                 login.btnOk.PerformClick()
                             End Sub
            m.tsbUser.PerformClick()
            Dialogs.OnForm = Nothing
            Assert.Empty(m.MdiChildren)
            m.tsmJBCX.PerformClick()
            Dim f As FrmJBCX = m.MdiChildren.OfType(Of FrmJBCX)().Single()
            Assert.False(f.btnFind.Enabled)
            Assert.True(f.btnClose.Enabled)
            f.Close()
            TestDb.Exec("insert into 系统_权限 (用户ID, 权限) values (@id, @qx)", "@id", id, "@qx", "FrmJBCX")
            f = New FrmJBCX
            f.Show()
            Assert.True(f.btnFind.Enabled)
            f.Close()
            m.Close()
        Finally
            Dialogs.OnForm = Nothing
            Database.strUser = "admin"
        End Try
    End Sub
End Class
