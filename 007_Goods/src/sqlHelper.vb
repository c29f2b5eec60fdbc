Public Class sqlHelper
    ''' <summary>
    ''' 把仓库表中的仓库名称加入下拉框
    ''' </summary>
    Public Shared Sub AddRMS(ByVal cbo As ComboBox, ByVal strKind As String)
        Dim db As New Database
        For Each dr As DataRow In db.GetTable("select 名称 from 物资_仓库 order by ID").Rows
            cbo.Items.Add(dr("名称").ToString())
        Next
    End Sub
End Class
