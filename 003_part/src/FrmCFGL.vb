Imports PublicDll.ControlCollection
Imports PublicDll.DbOperate.Financial
Imports PublicDll.DbOperate
Imports PublicDll.DbOperate.Information
Imports PublicDll
Imports System.Windows.Forms
Partial Public Class FrmCFGL

    '用来存放数据的DataTable
    Private mtbName As System.Data.DataTable
    Private mtbDetail As System.Data.DataTable '查询班级下的人员
    Private mtbMsg As System.Data.DataTable '消息信息
    Private mtbWxDM As System.Data.DataTable '微信代码表
    Private mtbWx As System.Data.DataTable '微信信息
    Private mintKb As Int32 '判断要操作的是看病还是注射
    Private mstrUser As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub tsbClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Clear drops the rows but keeps the columns, so the table can be refilled; mtbName must
        ' already exist or this throws.
        mtbName.Clear()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only the rows of mtbWxDM are removed; its columns stay for the next fill.
        mtbWxDM.Clear()
    End Sub
    Private Sub FrmCFGL_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mtbName.Clear()
    End Sub

End Class
