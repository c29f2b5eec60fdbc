Public Class FrmDataSet

    Private blnFlag As Boolean

    ''' <summary>
    ''' 是否已经登陆到系统
    ''' </summary>
    Private _blnLogined As Boolean

    ''' <summary>
    ''' Callers can set the login state but cannot read it back here.
    ''' </summary>
    Public WriteOnly Property blnLogined() As Boolean
        Set(ByVal value As Boolean)
            _blnLogined = value
        End Set
    End Property

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
        Application.Exit()
    End Sub

    Shared Sub New()
        PriveRexSoft.Startup()
    End Sub

    Private Function FormConn() As String
        Return Database.MakeConn(txtServer.Text.Trim, txtDbName.Text.Trim, txtUser.Text.Trim, txtPwd.Text)
    End Function

    Private Sub FrmDataSet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtServer.Text = My.Settings.Server
        txtDbName.Text = My.Settings.DataBase
        txtUser.Text = My.Settings.UserID
        txtPwd.Text = My.Settings.Password
        cboLX.SelectedIndex = 0
        txtComputer.Text = Environment.MachineName
        txtIP.Text = My.Settings.Server.Split(","c)(0)
    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        If Database.TestConn(FormConn()) Then
            MessageBox.Show("连接成功！", Me.Text)
        Else
            MessageBox.Show("连接失败：" & Database.strErr, Me.Text)
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        My.Settings.Server = txtServer.Text.Trim
        My.Settings.DataBase = txtDbName.Text.Trim
        My.Settings.UserID = txtUser.Text.Trim
        My.Settings.Password = txtPwd.Text
        My.Settings.Save()
        Program.LoadConn()
        MessageBox.Show("设置已保存！", Me.Text)
        If Not _blnLogined Then Me.Close()
    End Sub

    Private Sub btnCreat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreat.Click
        Dim frm As New FrmCreatDb
        frm.ShowDialog(Me)
    End Sub
End Class
