''' <summary>
''' 通过 Database 填充数据表
''' </summary>
Public Class Dm

    ''' <summary>
    ''' 用查询结果填充 dt（dt 可以为 Nothing）
    ''' </summary>
    Public Shared Sub Fill(ByRef dt As DataTable, ByVal strSql As String)
        dt = New Database().GetTable(strSql)
    End Sub

    ''' <summary>
    ''' 返回名为 strName 的查询结果表
    ''' </summary>
    Public Shared Function Fill(ByVal strName As String, ByVal strSql As String) As DataTable
        Dim dt As DataTable = New Database().GetTable(strSql)
        dt.TableName = strName
        Return dt
    End Function
End Class
