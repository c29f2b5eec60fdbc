''' <summary>
''' 程序入口：连接不上数据库时先设置连接，然后登录，登录成功进入主窗体
''' </summary>
Module Program

    ''' <summary>
    ''' 由设置得到连接字符串
    ''' </summary>
    Public Sub LoadConn()
        Database.sConn = Database.MakeConn(My.Settings.Server, My.Settings.DataBase, My.Settings.UserID, My.Settings.Password)
    End Sub

    <STAThread()> _
    Sub Main()
        Application.EnableVisualStyles()
        LoadConn()
        If Not Database.TestConn(Database.sConn) Then
            Dim frmSet As New FrmDataSet
            frmSet.blnLogined = False
            Application.Run(frmSet)
            If Not Database.TestConn(Database.sConn) Then Return
        End If
        Dim frmLogin As New FrmLogin
        Application.Run(frmLogin)
        If frmLogin.bResult Then Application.Run(New FrmMain)
    End Sub
End Module
