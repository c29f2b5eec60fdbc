' Lists entries of the 系统_日志 log table filtered by date range and module, and lets the user copy,
' delete or clear them. On load the module list is filled from the distinct modules in the log,
' with "全部" at index 0, and the range is set from the first of this month to today before the
' first query runs. Menu_find loads the matching rows into _table and binds them to the grid.
' Delete and clear remove rows by ID and then call Menu_find again, so the grid and _table are
' reloaded after each change.
Imports System.Data.OleDb
Imports System.IO.Path
Public Class FrmCZRZ

    Private _db As Database
    ''' <summary>
    ''' Holds the rows from the last query; Menu_copy and Menu_clear work on this table rather than
    ''' on the grid's rows.
    ''' </summary>
    Private _table As DataTable



    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click, tsmClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each button shares its handler with the matching context menu item, so both routes behave
    ''' the same.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click, tsmClear.Click
        ' The menu routines get Nothing for sender and e, so they must not read either.
        Call Menu_clear(Nothing, Nothing)
    End Sub

    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click, tsmCopy.Click
        Call Menu_copy(Nothing, Nothing)
    End Sub

    Private Sub btnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDel.Click, tsmDel.Click
        Call Menu_del(Nothing, Nothing)
    End Sub

    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFind.Click, tsmFind.Click
        Call Menu_find(Nothing, Nothing)
    End Sub

    Private Sub FrmCZRZ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _db = New Database
        cboMK.Items.Add("全部")
        For Each r As DataRow In _db.GetTable("select distinct 模块 from 系统_日志 where 模块 is not null order by 模块").Rows
            cboMK.Items.Add(CStr(r("模块")))
        Next
        cboMK.SelectedIndex = 0
        ' Moves back to day 1 of the current month; for example, on the 17th it adds -16 days.
        dtpBegin.Value = Date.Today.AddDays(1 - Date.Today.Day)
        dtpEnd.Value = Date.Today
        Call Menu_find(Nothing, Nothing)
    End Sub

    Private Sub Menu_find(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strSql As String = "select ID, 日期, 用户, 模块, 内容 from 系统_日志 where 日期>=@d1 and 日期<@d2"
        ' Index 0 is "全部", so no module filter is added; @mk is still passed below but the SQL
        ' does not use it.
        If cboMK.SelectedIndex > 0 Then strSql &= " and 模块=@mk"
        ' The end bound is the day after the chosen end date and is exclusive, so entries at any
        ' time on the end date are included; for an end date of the 5th, the condition is 日期 < the
        ' 6th at 00:00.
        _table = _db.GetTable(strSql & " order by 日期, ID", "@d1", dtpBegin.Value.Date, "@d2", dtpEnd.Value.Date.AddDays(1), "@mk", cboMK.Text)
        dgvInfo.DataSource = _table
        ' The ID column stays in _table as the delete key; it is only hidden from view.
        dgvInfo.Columns("ID").Visible = False
    End Sub

    Private Sub Menu_copy(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.CopyInfo(dgvInfo, _table)
    End Sub

    Private Sub Menu_del(ByVal sender As Object, ByVal e As System.EventArgs)
        If dgvInfo.SelectedRows.Count = 0 Then
            MessageBox.Show("请选择要删除的日志！", Me.Text)
            Return
        End If
        For Each r As DataGridViewRow In dgvInfo.SelectedRows
            ' Each selected row is deleted with its own statement, using its hidden ID.
            _db.RunSql("delete from 系统_日志 where ID=@id", "@id", r.Cells("ID").Value)
        Next
        Call Menu_find(Nothing, Nothing)
    End Sub

    Private Sub Menu_clear(ByVal sender As Object, ByVal e As System.EventArgs)
        If _table Is Nothing OrElse _table.Rows.Count = 0 Then
            MessageBox.Show("没有可清除的日志！", Me.Text)
            Return
        End If
        If MessageBox.Show("确定要删除显示的 " & _table.Rows.Count & " 条日志吗？", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Return
        ' Only the rows loaded by the current filter are deleted, not the whole log. The prompt
        ' shows this same count.
        For Each r As DataRow In _table.Rows
            _db.RunSql("delete from 系统_日志 where ID=@id", "@id", r("ID"))
        Next
        Call Menu_find(Nothing, Nothing)
    End Sub

End Class
