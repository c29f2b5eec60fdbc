' Holds a goods-out detail list in an in-memory table that is bound through a DataView to the
' grid, with a delete button column added to the grid. A content click in any grid cell goes to
' DeleteMX. DeleteMX removes the row when the current cell is in that button column, then
' recomputes the amount total shown in the status label.
Imports System.Data.SqlClient
Imports gregn6Lib

Partial Public Class FrmWZCK
    Private mDatabase As Database
    Private mView1 As DataView
    Private mView2 As DataView
    Private mConnection As SqlConnection
    Private mTable As DataTable
    Private strKey As String
    Private intIndex As Integer
    Private dblValue As Double
    Private strValue1 As String
    Private strValue2 As String
    Private strValue3 As String
    Private strValue4 As String
    Private blnFlag As Boolean
    Private strValue5 As String
    Private mReport As GridppReport

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Private Sub dgvInfo_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellContentClick
        ' Both arguments are Nothing, so the clicked row and column never reach the callee, and a
        ' content click in any cell triggers the same call.
        DeleteMX(Nothing, Nothing)

    End Sub

    Private Sub FrmWZCK_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mDatabase = New Database
        '出库明细
        mTable = New DataTable
        mTable.Columns.Add("物资ID", GetType(Integer))
        mTable.Columns.Add("名称", GetType(String))
        mTable.Columns.Add("规格", GetType(String))
        mTable.Columns.Add("单位", GetType(String))
        mTable.Columns.Add("批号", GetType(String))
        mTable.Columns.Add("数量", GetType(Decimal))
        mTable.Columns.Add("单价", GetType(Decimal))
        mTable.Columns.Add("金额", GetType(Decimal))
        ' The grid binds to this view rather than to the table directly, so each grid row's bound
        ' item is a DataRowView that DeleteMX can delete.
        mView1 = New DataView(mTable)
        dgvInfo.DataSource = mView1
        dgvInfo.Columns("物资ID").Visible = False
        Dim colDel As New DataGridViewButtonColumn
        colDel.Name = "删除"
        colDel.HeaderText = "删除"
        colDel.Text = "删除"
        colDel.UseColumnTextForButtonValue = True
        ' The button column belongs only to the grid, not to mTable; DeleteMX recognises it by the
        ' name "删除".
        dgvInfo.Columns.Add(colDel)
    End Sub

    '点击明细行的“删除”按钮：移去该行，重算合计
    Private Sub DeleteMX(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The grid's current cell decides which row is removed, since the event arguments are not
        ' passed in.
        Dim cell As DataGridViewCell = dgvInfo.CurrentCell
        If cell IsNot Nothing AndAlso dgvInfo.Columns(cell.ColumnIndex).Name = "删除" Then
            ' TryCast yields Nothing for a row with no bound item, such as the new-row
            ' placeholder, and then nothing is deleted.
            Dim drv As DataRowView = TryCast(dgvInfo.Rows(cell.RowIndex).DataBoundItem, DataRowView)
            If drv IsNot Nothing Then drv.Delete()
        End If
        ' The total is recomputed on every call, even when nothing was deleted; on an empty table
        ' the sum is DBNull, so Val of its empty text gives 0.
        dblValue = Val(mTable.Compute("sum(金额)", "").ToString())
        ' For example, amounts of 12.5 and 7.5 give 20, shown as "20.00".
        tslSum.Text = Format(dblValue, "0.00")
    End Sub

End Class
