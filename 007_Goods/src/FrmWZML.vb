' Lists rows of 物资_目录 whose name or pinyin contains the toolbar text, and lets the user edit, add,
' delete, copy and paste them in the grid. The grid is bound to the DataView bs, which every
' search replaces, so unsaved edits are lost on each search. Save walks the bound table's row
' states and writes each row with parameterized SQL. Copy and paste go through dtClipboard, and
' pasted rows stay local until saved.
Partial Public Class FrmWZML
    Private Database As Database
    Private bs As DataView
    Private dtLB_CH As DataTable
    Private dtDW As DataTable
    Private dtClipboard As DataTable
    Private bIsView As Boolean
    Private Mh As String
    Private StateMh As String
    Private StateID As String

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click, tsmClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Toolbar buttons reuse the context menu handlers, passing Nothing for sender and e, so those
    ''' handlers must not read either argument.
    ''' </summary>
    Private Sub tsbPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPaste.Click
        Call tsmZT_Click(Nothing, Nothing)
    End Sub
    Private Sub tsbCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCopy.Click
        Call tsmCopy_Click(Nothing, Nothing)
    End Sub
    Private Sub tsbDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDel.Click
        Call tsmDel_Click(Nothing, Nothing)
    End Sub
    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click
        Call tsmSave_Click(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' This fires on every key, not only Enter, so each keystroke reruns the search.
    ''' </summary>
    Private Sub tstName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tstName.KeyDown
        Call tsbFind_Click(Nothing, Nothing)
    End Sub

    Private Sub FrmWZML_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Database must exist before the first search, and that search creates bs, which save,
        ' copy and paste all read.
        Database = New Database
        Call tsbFind_Click(Nothing, Nothing)
    End Sub
    '按名称或拼音查找物资
    Private Sub tsbFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFind.Click
        ' The text is wrapped in % on both sides, so an empty box matches every row whose name or
        ' pinyin is not null.
        bs = New DataView(Database.GetTable("select ID, 名称, 拼音, 规格, 单位, 类别, 产地 from 物资_目录 where 名称 like @n or 拼音 like @n order by ID", "@n", "%" & tstName.Text.Trim() & "%"))
        dgvInfo.DataSource = bs
        ' ID stays in the view so save and delete can read it, but it is hidden from the user.
        dgvInfo.Columns("ID").Visible = False
    End Sub
    '保存表格中修改和新增的物资
    Private Sub tsmSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSave.Click
        dgvInfo.EndEdit()
        ' This pushes the pending row edit into its DataRow so RowState becomes Added or Modified;
        ' the blank new-row placeholder is skipped.
        If dgvInfo.CurrentRow IsNot Nothing AndAlso Not dgvInfo.CurrentRow.IsNewRow Then Me.BindingContext(bs).EndCurrentEdit()
        Dim dt As DataTable = bs.Table
        ' Every row is validated before any write, so if two rows were added and the second has a
        ' blank name, neither is inserted.
        For Each dr As DataRow In dt.Rows
            If (dr.RowState = DataRowState.Added OrElse dr.RowState = DataRowState.Modified) AndAlso dr("名称").ToString().Trim() = "" Then
                MessageBox.Show("物资名称不能为空！", Me.Text)
                Return
            End If
        Next
        For Each dr As DataRow In dt.Rows
            If dr.RowState = DataRowState.Added Then
                ' ID is left out of the insert; the refresh after the loop reloads the rows, so
                ' the grid then shows the stored IDs.
                Database.RunSql("insert into 物资_目录 (名称, 拼音, 规格, 单位, 类别, 产地) values (@mc, @py, @gg, @dw, @lb, @cd)", "@mc", dr("名称").ToString().Trim(), "@py", dr("拼音"), "@gg", dr("规格"), "@dw", dr("单位"), "@lb", dr("类别"), "@cd", dr("产地"))
            ElseIf dr.RowState = DataRowState.Modified Then
                Database.RunSql("update 物资_目录 set 名称 = @mc, 拼音 = @py, 规格 = @gg, 单位 = @dw, 类别 = @lb, 产地 = @cd where ID = @id", "@mc", dr("名称").ToString().Trim(), "@py", dr("拼音"), "@gg", dr("规格"), "@dw", dr("单位"), "@lb", dr("类别"), "@cd", dr("产地"), "@id", dr("ID"))
            End If
        Next
        ' Reloading replaces the table, so row states return to Unchanged and the same rows are
        ' not written again.
        Call tsbFind_Click(Nothing, Nothing)
        MessageBox.Show("保存成功！", Me.Text)
    End Sub
    '删除选中的物资
    Private Sub tsmDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmDel.Click
        For Each r As DataGridViewRow In dgvInfo.SelectedRows
            Dim drv As DataRowView = TryCast(r.DataBoundItem, DataRowView)
            ' Unsaved new rows have a DBNull ID and are not sent to the database; the refresh
            ' below drops them from the grid.
            If drv IsNot Nothing AndAlso Not IsDBNull(drv("ID")) Then
                Database.RunSql("delete from 物资_目录 where ID = @id", "@id", drv("ID"))
            End If
        Next
        Call tsbFind_Click(Nothing, Nothing)
    End Sub
    '复制选中的行
    Private Sub tsmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCopy.Click
        dtClipboard = bs.Table.Clone()
        ' Rows are ordered by grid index, so pasted rows follow the display order rather than the
        ' order they were selected.
        For Each r As DataGridViewRow In dgvInfo.SelectedRows.Cast(Of DataGridViewRow)().OrderBy(Function(x) x.Index)
            Dim drv As DataRowView = TryCast(r.DataBoundItem, DataRowView)
            If drv IsNot Nothing Then dtClipboard.ImportRow(drv.Row)
        Next
    End Sub
    '把复制的行粘贴为新行（保存后入库）
    Private Sub tsmZT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmZT.Click
        If dtClipboard Is Nothing Then Return
        For Each dr As DataRow In dtClipboard.Rows
            Dim nr As DataRow = bs.Table.NewRow()
            For Each c As DataColumn In dtClipboard.Columns
                ' ID is not copied, so each pasted row is Added with a null ID and becomes a new
                ' item on save; the clipboard is kept, so pasting twice adds two copies.
                If c.ColumnName <> "ID" Then nr(c.ColumnName) = dr(c.ColumnName)
            Next
            bs.Table.Rows.Add(nr)
        Next
    End Sub
End Class
