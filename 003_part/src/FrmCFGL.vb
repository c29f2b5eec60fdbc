' Lets the user pick a kindergarten class and see its children with both parents' phone numbers,
' next to the stored messages, newest first. On show, class names fill cboBJ, and each selection
' runs ShowName. ShowName queries the database again and rebinds dgvInfo. The grid-bound tables
' are shared fields that the clear buttons empty in memory only.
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

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub tsbClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClear.Click
        mtbName.Clear()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        mtbWxDM.Clear()
    End Sub
    ''' <summary>
    ''' 列出班级，所选班级的幼儿及父母电话进 mtbName（dgvInfo），短信进 mtbWxDM（dgvMsg）
    ''' </summary>
    Private Sub FrmCFGL_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim db As New Database
        For Each dr As DataRow In db.GetTable("select NAME from 幼_班级 order by ID").Rows
            cboBJ.Items.Add(dr("NAME").ToString)
        Next
        ' Setting SelectedIndex raises SelectedIndexChanged, which calls ShowName. With no
        ' classes, ShowName is called directly so mtbName and dgvInfo are still set.
        If cboBJ.Items.Count > 0 Then cboBJ.SelectedIndex = 0 Else ShowName()
        mtbWxDM = db.GetTable("select 手机, 姓名, 内容, 日期 from 幼_消息 order by 日期 desc")
        dgvMsg.DataSource = mtbWxDM
    End Sub

    Private Sub cboBJ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBJ.SelectedIndexChanged
        ShowName()
    End Sub

    ''' <summary>
    ''' 所选班级的幼儿及父母电话
    ''' </summary>
    Private Sub ShowName()
        ' Each call builds a new table instead of refilling the old one, so the grid must be
        ' rebound below.
        mtbName = New Database().GetTable("select a.学号, a.姓名, a.父亲电话, a.母亲电话 from 幼_儿童 a join 幼_班级 b on a.班级ID = b.ID " _
            & "where b.NAME = @bj order by a.学号", "@bj", cboBJ.Text)
        dgvInfo.DataSource = mtbName
        tslZT.Text = "共 " & mtbName.Rows.Count & " 名幼儿"
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        ' DataTable.Clear drops rows in memory without marking them deleted, so the database is
        ' untouched.
        mtbName.Clear()
    End Sub

End Class
