Public Class StartTests

    ''' <summary>
    ''' The program's start: settings give the connection string, and the login window is made.
    ''' </summary>
    <Fact()> _
    Public Sub StartShowsLogin()
        TestDb.Start()
        Dim login As FrmLogin = Nothing
        Dialogs.OnForm = Sub(f)
                             If TypeOf f Is FrmLogin Then login = CType(f, FrmLogin) : f.Close()
                         End Sub
        Program.Main()
        Dialogs.OnForm = Nothing
        Assert.NotNull(login)
        Assert.True(login.dgvInfo.Rows.Count >= 1)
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
