''' <summary>
''' Maintains a two-level dictionary: categories from 系统_字典类别 in dgvLB, and the entries of the
''' selected category from 系统_字典 in dgvInfo. Loading calls init_DMLB, which creates MyDB, binds the
''' categories and lists entries for the current one through ShowDM; later selection changes in
''' dgvLB call ShowDM again. The text box txtZDMC supplies the name for both a new category and a
''' new entry, and each insert clears it and refreshes the matching grid.
''' </summary>
Public Class FrmSJZD
    Private MyDB As Database
    Private MyDv As DataView, MyLBDV As DataView
    Private MyDt As DataTable, MyLBDT As DataTable

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click, 退出ToolStripMenuItem.Click, tslClose_lb.Click
        Me.Close()
    End Sub

    '新增词库
    Private Sub AppendDMCL(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAdd.Click, tsmAdd_lb.Click
        ' Passes Nothing as sender and e, so init_AddDM must not rely on either argument.
        Call init_AddDM(Nothing, Nothing)
    End Sub

    Private Sub 添加ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 添加ToolStripMenuItem.Click
        Call init_AddDMLB(Nothing, Nothing)
    End Sub

    Private Sub InvokeDMLB(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Same Nothing arguments as above; init_DMLB must not read them.
        Call init_DMLB(Nothing, Nothing)
    End Sub

    '读取字典类别
    Private Sub init_DMLB(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' MyDB is created here, and dgvLB_SelectionChanged checks it, so selection events raised
        ' before the first load do nothing.
        MyDB = New Database
        MyLBDT = MyDB.GetTable("select ID, 名称 from 系统_字典类别 order by ID")
        MyLBDV = MyLBDT.DefaultView
        dgvLB.DataSource = MyLBDV
        dgvLB.Columns("ID").Visible = False
        Call ShowDM()
    End Sub

    '列出所选类别的字典
    Private Sub ShowDM()
        ' With no categories or no current row, the entry grid is emptied rather than left showing
        ' another category.
        If dgvLB.CurrentRow Is Nothing Then
            dgvInfo.DataSource = Nothing
            Return
        End If
        ' The category key comes from the hidden ID column of the selected row.
        MyDt = MyDB.GetTable("select ID, 名称 from 系统_字典 where 类别ID=@lb order by ID", "@lb", dgvLB.CurrentRow.Cells("ID").Value)
        MyDv = MyDt.DefaultView
        dgvInfo.DataSource = MyDv
        dgvInfo.Columns("ID").Visible = False
    End Sub

    Private Sub dgvLB_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvLB.SelectionChanged
        ' Binding in init_DMLB can raise this after MyDB exists, so ShowDM may run during the bind
        ' as well as at its end.
        If MyDB IsNot Nothing Then Call ShowDM()
    End Sub

    '新增类别（名称取自 txtZDMC）
    Private Sub init_AddDMLB(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If txtZDMC.Text.Trim = "" Then
            MessageBox.Show("请输入类别名称！", Me.Text)
            txtZDMC.Focus()
            Return
        End If
        MyDB.RunSql("insert into 系统_字典类别 (名称) values (@mc)", "@mc", txtZDMC.Text.Trim)
        txtZDMC.Text = ""
        ' Rebinding the whole category list, then selecting the new row below, shows its entries
        ' through SelectionChanged.
        Call init_DMLB(Nothing, Nothing)
        ' The list is ordered by ID, so this picks the last row, which is the new category when
        ' IDs grow with each insert.
        dgvLB.CurrentCell = dgvLB.Rows(dgvLB.Rows.Count - 1).Cells("名称")
    End Sub

    '在所选类别中新增字典
    Private Sub init_AddDM(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If dgvLB.CurrentRow Is Nothing Then
            MessageBox.Show("请先选择字典类别！", Me.Text)
            Return
        End If
        If txtZDMC.Text.Trim = "" Then
            MessageBox.Show("请输入字典名称！", Me.Text)
            txtZDMC.Focus()
            Return
        End If
        ' The new entry belongs to whichever category row is current at the moment of the click.
        MyDB.RunSql("insert into 系统_字典 (类别ID, 名称) values (@lb, @mc)", "@lb", dgvLB.CurrentRow.Cells("ID").Value, "@mc", txtZDMC.Text.Trim)
        txtZDMC.Text = ""
        Call ShowDM()
    End Sub

End Class
