' Keeps process-wide state in shared fields (current user, unit, warehouse, last error text and
' the connection string) and wraps SqlClient access to SQL Server. MakeConn builds a connection
' string, and TestConn opens a short-lived connection to check it, putting any failure message in
' strErr. An instance reads sConn when it is constructed, so sConn must be set before New runs.
' After that, all instance queries go through one private connection. GetTable lets the adapter
' open and close that connection, while RunSql and GetValue open and close it around a single
' command.
Imports System.Data.SqlClient

Public Class Database
    ''定义全局变量
    Public Shared strUser As String '当前用户 
    Public Shared StrDW As String '单位
    Public Shared strUserID As String '当前用户ID
    Public Shared strDialog As String '所有注释
    Public Shared strDec As String
    Public Shared iZN As Integer
    Public Shared blnKey As Boolean '用于标示当前操作是否可用
    Public Shared strErr As String '标示当前页面出错的内容
    Public Shared strKF As String '当前操作仓库
    '定义数据连接变量
    Private SqlCon As SqlConnection

    ''' <summary>
    ''' Shared, so every form and every Database instance reads this one connection string.
    ''' </summary>
    Public Shared sConn As String

    Public Sub New()
        ' The string is copied into the connection at this point, so a later change to sConn does
        ' not reach instances that already exist.
        SqlCon = New SqlConnection(sConn)
    End Sub

    ''' <summary>
    ''' 由服务器、数据库、用户名和密码组成连接字符串
    ''' </summary>
    Public Shared Function MakeConn(ByVal strServer As String, ByVal strDb As String, ByVal strID As String, ByVal strPwd As String) As String
        Dim sb As New SqlConnectionStringBuilder
        sb.DataSource = strServer
        sb.InitialCatalog = strDb
        sb.UserID = strID
        sb.Password = strPwd
        Return sb.ConnectionString
    End Function

    ''' <summary>
    ''' 测试连接，失败时把原因放在 strErr
    ''' </summary>
    Public Shared Function TestConn(ByVal strConn As String) As Boolean
        Try
            Using con As New SqlConnection(strConn)
                con.Open()
            End Using
            Return True
        Catch ex As Exception
            ' strErr keeps only the latest failure; a successful test leaves an earlier message in
            ' place.
            strErr = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' 建立带参数的命令，args 为 "@名称", 值 成对给出
    ''' </summary>
    Private Function MakeCmd(ByVal strSql As String, ByVal args() As Object) As SqlCommand
        Dim cmd As New SqlCommand(strSql, SqlCon)
        ' Args alternate between name and value; with five items i takes 0 and 2, so an unpaired
        ' trailing name is skipped, and an empty array adds no parameters.
        For i As Integer = 0 To args.Length - 2 Step 2
            ' A Nothing value is swapped for DBNull.Value so it reaches SQL as NULL.
            cmd.Parameters.AddWithValue(CStr(args(i)), If(args(i + 1), DBNull.Value))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' 查询，返回数据表
    ''' </summary>
    Public Function GetTable(ByVal strSql As String, ByVal ParamArray args() As Object) As DataTable
        Dim dt As New DataTable
        Using da As New SqlDataAdapter(MakeCmd(strSql, args))
            ' Fill opens the closed connection itself and closes it again afterwards, which is why
            ' GetTable never calls Open.
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' 执行增、删、改，返回影响的行数
    ''' </summary>
    Public Function RunSql(ByVal strSql As String, ByVal ParamArray args() As Object) As Integer
        ' Open comes before Try, so Close runs only after a successful open and still runs when
        ' the command throws.
        SqlCon.Open()
        Try
            Return MakeCmd(strSql, args).ExecuteNonQuery()
        Finally
            SqlCon.Close()
        End Try
    End Function

    ''' <summary>
    ''' 返回第一行第一列
    ''' </summary>
    Public Function GetValue(ByVal strSql As String, ByVal ParamArray args() As Object) As Object
        SqlCon.Open()
        Try
            ' No rows gives Nothing, and a NULL first column gives DBNull.Value, so callers must
            ' handle both.
            Return MakeCmd(strSql, args).ExecuteScalar()
        Finally
            SqlCon.Close()
        End Try
    End Function
End Class
