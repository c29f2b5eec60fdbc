' Lists ledger records within a date range, filtered by pinyin prefix, serial-number prefix and
' payment method, and shows the line items of the selected record in a second grid. FindMX reloads
' dtInfo, fills the total and count labels, then calls ShowDetail. Later selection changes call
' ShowDetail again once dtInfo exists.
Imports System.Windows.Forms.Control
Imports System.Web
Imports System.Data.SqlClient

Partial Public Class FrmQZSH

    Private dtInfo As DataTable
    Private dtDetail As DataTable
    Private strFilter As String
    Private drCurrent As DataRow                       '当前行
    Private strKey As String

    Private Sub btnET_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnET.Click
        ' Hides the grid only; its data stays.
        dgvET.Visible = False
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFind.Click
        ' FindMX gets null sender and args here, so it must not read them.
        FindMX(Nothing, Nothing)
    End Sub

    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCopy.Click
        ' Same rule for CopyMX's arguments.
        CopyMX(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 按日期、拼音、流水号和支付方式列出记账记录，并显示所选记录的明细
    ''' </summary>
    Private Sub FindMX(ByVal sender As Object, ByVal e As EventArgs)
        Dim strFS As String = cboZFFS.Text
        ' An empty strFS makes the "@fs = ''" test true, so every payment method matches.
        If strFS = "全部" Then strFS = ""
        ' The end date plus one day with "<" includes the whole end day: an end of the 5th queries
        ' dates before the 6th at 00:00. The trailing % turns pinyin and serial number into prefix
        ' matches.
        dtInfo = New Database().GetTable("select a.ID, a.状态, a.流水号, a.日期, b.姓名, c.NAME as 班级, a.支付方式, a.金额, a.经手人 " _
            & "from 幼_记账 a left join 幼_儿童 b on a.儿童ID = b.ID left join 幼_班级 c on b.班级ID = c.ID " _
            & "where a.日期 >= @d1 and a.日期 < @d2 and a.拼音 like @py and a.流水号 like @lsh and (@fs = '' or a.支付方式 = @fs) " _
            & "order by a.日期, a.流水号", _
            "@d1", dtpBegin.Value.Date, "@d2", dtpEnd.Value.Date.AddDays(1), "@py", txtPY.Text.Trim & "%", _
            "@lsh", txtLSH.Text.Trim & "%", "@fs", strFS)
        dgvInfo.DataSource = dtInfo
        dgvInfo.Columns("ID").Visible = False
        ' With no rows the sum is DBNull, so the total shows empty.
        tslSum.Text = "合计：" & dtInfo.Compute("sum(金额)", "").ToString
        tslZT.Text = "共 " & dtInfo.Rows.Count & " 条记录"
        ShowDetail()
    End Sub

    ''' <summary>
    ''' 所选记录的明细列在 dgvMX
    ''' </summary>
    Private Sub ShowDetail()
        ' Cleared first so an earlier selection is not kept when the grid has no current row.
        drCurrent = Nothing
        If dgvInfo.CurrentRow IsNot Nothing Then drCurrent = CType(dgvInfo.CurrentRow.DataBoundItem, DataRowView).Row
        ' With no current row, -1 is passed as the record ID.
        dtDetail = New Database().GetTable("select 项目, 金额 from 幼_记账_明细 where 记账ID = @id order by ID", "@id", If(drCurrent Is Nothing, -1, drCurrent("ID")))
        dgvMX.DataSource = dtDetail
    End Sub

    Private Sub dgvInfo_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgvInfo.SelectionChanged
        ' Skips the detail query until FindMX has loaded dtInfo.
        If dtInfo IsNot Nothing Then ShowDetail()
    End Sub

    ''' <summary>
    ''' 把列出的记账记录复制到剪贴板
    ''' </summary>
    Private Sub CopyMX(ByVal sender As Object, ByVal e As EventArgs)
        Me.CopyInfo(dgvInfo, dtInfo)
    End Sub

End Class
