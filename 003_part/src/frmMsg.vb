' Form that lists class names in cboBJ, shows the children and parent phone numbers of the
' selected class in dgvInfo, and shows stored messages newest first in dgvMsg. Shown loads both
' grids. Selecting a class reloads tdSaleq through ShowName. Both clear buttons rely on td and
' tdSaleq having been loaded first.
Imports System.Data.SqlClient


Public Class FrmMsg
    Dim td As DataTable
    Dim tdStudq As DataTable
    Dim tdSkq As DataTable
    Dim tdSaleq As DataTable

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Removes only the in-memory rows bound to dgvMsg. Nothing here writes to the database.
        td.Clear()
    End Sub

    Private Sub tsbClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClear.Click
        ' Empties the in-memory child list behind dgvInfo. Changing the class reloads it.
        tdSaleq.Clear()
    End Sub

    ''' <summary>
    ''' 列出班级，所选班级的幼儿及父母电话进 tdSaleq（dgvInfo），短信进 td（dgvMsg）
    ''' </summary>
    Private Sub FrmMsg_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim db As New Database
        For Each dr As DataRow In db.GetTable("select NAME from 幼_班级 order by ID").Rows
            cboBJ.Items.Add(dr("NAME").ToString)
        Next
        ' Setting SelectedIndex raises SelectedIndexChanged, which calls ShowName. With no
        ' classes, ShowName is called directly so tdSaleq and dgvInfo still get bound.
        If cboBJ.Items.Count > 0 Then cboBJ.SelectedIndex = 0 Else ShowName()
        td = db.GetTable("select 手机, 姓名, 内容, 日期 from 幼_消息 order by 日期 desc")
        dgvMsg.DataSource = td
    End Sub

    Private Sub cboBJ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBJ.SelectedIndexChanged
        ShowName()
    End Sub

    ''' <summary>
    ''' 所选班级的幼儿及父母电话
    ''' </summary>
    Private Sub ShowName()
        ' Children are matched by class name through a join, so classes sharing a name would be
        ' listed together.
        tdSaleq = New Database().GetTable("select a.学号, a.姓名, a.父亲电话, a.母亲电话 from 幼_儿童 a join 幼_班级 b on a.班级ID = b.ID " _
            & "where b.NAME = @bj order by a.学号", "@bj", cboBJ.Text)
        dgvInfo.DataSource = tdSaleq
        tslZT.Text = "共 " & tdSaleq.Rows.Count & " 名幼儿"
    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click


    End Sub

End Class
