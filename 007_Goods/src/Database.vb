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
End Class
