Imports PublicDll.ControlCollection
Imports PublicDll.DbOperate.Financial
Imports PublicDll.DbOperate
Imports PublicDll.DbOperate.Information
Imports PublicDll.Log
Imports System.Windows.Forms
Partial Public Class FrmCJCX
    '用来存放数据的DataTable
    Private mData As System.Data.DataView
    Private mtbVideo As System.Data.DataTable
    Private mtbList As System.Data.DataTable
    Private mrowNode As System.Data.DataRow
    Private mstrTitle As String
    Private mstrValue As String
    '用于传递参数，0-添加，1-删除，2-添加，3-修改，4-添加，5-删除
    '6-复制，7-查询幼儿基本信息
    Private mintFlag As Int32
    '是否查询
    Private mblnCX As Boolean
    Private mstrJSBH As String
    Private mstrType As String
    Private mstrJsr As String
    Private mstrBt As String

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub
    Private Sub tsbFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Runs the timer's query at once instead of waiting for the next tick, so timeInfo_Tick
        ' must accept Nothing for both sender and e.
        timeInfo_Tick(Nothing, Nothing)
    End Sub

    Private Sub dgvInfo_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub
End Class
