Public Class FrmLogin
    Public bResult As Boolean '登录返回值
    ''' <summary>
    ''' Shared, so one value for all instances.
    ''' </summary>
    Public Shared RemainDay As Long '用于记录试用期剩余天数
    '不许更改此段代码---------------------------------------------------------------------呀呀呀呀
    Private strKey As String '记录注册卡密码
    Private MyDB As Database
    Private MyDv As DataView
    Private MyDt As DataTable
    Private intRow As Integer
    Private MyFirstDate As String ' 记录首次登录时间
    Private MyRemainDay As String ' 记录软件使用剩余天数

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Ends the whole application, not only this login form.
        Application.Exit()
    End Sub

End Class
