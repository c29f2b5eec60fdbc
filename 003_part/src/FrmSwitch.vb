' Form that only closes when btnExit is clicked; mIsNewFile starts True and dv holds a data view.
Imports System.Data.SqlClient
Imports 幼儿园管理系统.PublicVariable

Public Class FrmSwitch
    Dim dv As DataView
    Dim mIsNewFile As Boolean = True

#Region "事件响应"

#Region "关闭"
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
#End Region
#End Region

End Class
