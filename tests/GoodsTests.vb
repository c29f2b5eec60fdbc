Imports System.Reflection

Public Class GoodsTests

    ''' <summary>
    ''' Every materials screen opens with its controls, and its close button closes it.
    ''' </summary>
    <Fact()> _
    Public Sub GoodsScreensOpenAndClose()
        TestDb.Start()
        Dim forms As Form() = {New FrmCKCX, New FrmPYPK, New FrmRKCX, New FrmSYCX, New FrmWZCK, New FrmWZKC,
                               New FrmWZML, New FrmWZMXZ, New FrmGHDW, New FrmKFSZ, New FrmLYDW}
        For Each f As Form In forms
            f.Show()
            Assert.True(f.Controls.Count > 0, f.Name)
            Dim btn As Control() = f.Controls.Find("btnClose", True)
            If btn.Length > 0 Then
                CType(btn(0), Button).PerformClick()
            Else
                For Each c As Control In f.Controls
                    If TypeOf c Is ToolStrip AndAlso CType(c, ToolStrip).Items.ContainsKey("tsbClose") Then CType(c, ToolStrip).Items("tsbClose").PerformClick() : Exit For
                Next
            End If
            Assert.True(f.IsDisposed, f.Name)
        Next
    End Sub

    ''' <summary>
    ''' Warehouses, suppliers and receiving units: list, empty name refused, add, edit through a double-click.
    ''' </summary>
    <Fact()> _
    Public Sub UnitsAddEditAndRefuseEmptyName()
        TestDb.Start()
        Dim kf As New FrmKFSZ
        CheckUnit(kf, "物资_仓库", kf.txtName, kf.txtPY, kf.txtID, kf.btnSave, kf.dgvInfo)
        Dim gh As New FrmGHDW
        CheckUnit(gh, "物资_供货单位", gh.txtName, gh.txtPY, gh.txtID, gh.btnSave, gh.dgvInfo)
        Dim ly As New FrmLYDW
        CheckUnit(ly, "物资_领用单位", ly.txtName, ly.txtPY, ly.txtID, ly.btnSave, ly.dgvInfo)
    End Sub

    Private Sub CheckUnit(ByVal f As Form, ByVal table As String, ByVal txtName As TextBox, ByVal txtPY As TextBox,
                          ByVal txtID As TextBox, ByVal btnSave As Button, ByVal dgv As DataGridView)
        TestDb.Exec("delete from " & table & " where 名称 like 'GT单位%'")
        TestDb.Exec("insert into " & table & " (名称, 拼音) values ('GT单位甲', 'gtdwj')")
        f.Show()
        Dialogs.Clear()
        txtName.Text = "  "
        btnSave.PerformClick()
        Assert.Contains("名称不能为空！", Dialogs.Messages)
        txtName.Text = "GT单位乙"
        txtPY.Text = "gtdwy"
        btnSave.PerformClick()
        Assert.Equal(1, TestDb.Table("select ID from " & table & " where 名称 = 'GT单位乙' and 拼音 = 'gtdwy'").Rows.Count)
        Dim row As DataGridViewRow = dgv.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("名称").Value.ToString() = "GT单位甲")
        Raise(dgv, "OnCellDoubleClick", row.Cells("名称").ColumnIndex, row.Index)
        Assert.Equal("GT单位甲", txtName.Text)
        Assert.NotEqual("", txtID.Text)
        txtName.Text = "GT单位丙"
        btnSave.PerformClick()
        Assert.Equal(0, TestDb.Table("select ID from " & table & " where 名称 = 'GT单位甲'").Rows.Count)
        Assert.Equal(1, TestDb.Table("select ID from " & table & " where 名称 = 'GT单位丙'").Rows.Count)
        f.Close()
    End Sub

    ''' <summary>
    ''' Catalogue: new rows saved (empty name refused), found by pinyin, copied and pasted, deleted.
    ''' </summary>
    <Fact()> _
    Public Sub CatalogueSaveFindCopyPasteDelete()
        TestDb.Start()
        TestDb.Exec("delete from 物资_目录 where 名称 like 'GT物资%'")
        Dim f As New FrmWZML
        f.Show()
        Dim dt As DataTable = CType(f.dgvInfo.DataSource, DataView).Table
        dt.Rows.Add(Nothing, "", "gtwz", "A4", "包", "文具", "")
        Dialogs.Clear()
        f.tsbSave.PerformClick()
        Assert.Contains("物资名称不能为空！", Dialogs.Messages)
        dt.Rows(dt.Rows.Count - 1)("名称") = "GT物资纸"
        f.tsbSave.PerformClick()
        Assert.Equal(1, TestDb.Table("select ID from 物资_目录 where 名称 = 'GT物资纸' and 规格 = 'A4'").Rows.Count)

        f.tstName.Text = "gtwz"
        f.tsbFind.PerformClick()
        Assert.Equal(1, CType(f.dgvInfo.DataSource, DataView).Count)
        f.dgvInfo.ClearSelection()
        f.dgvInfo.Rows(0).Selected = True
        f.tsbCopy.PerformClick()
        f.tsbPaste.PerformClick()
        Assert.Equal(2, CType(f.dgvInfo.DataSource, DataView).Count)
        f.tsbSave.PerformClick()
        Assert.Equal(2, TestDb.Table("select ID from 物资_目录 where 名称 = 'GT物资纸' and 单位 = '包'").Rows.Count)

        f.dgvInfo.ClearSelection()
        f.dgvInfo.Rows(0).Selected = True
        f.dgvInfo.Rows(1).Selected = True
        f.tsbDel.PerformClick()
        Assert.Equal(0, TestDb.Table("select ID from 物资_目录 where 名称 like 'GT物资%'").Rows.Count)
        f.Close()
    End Sub

    Private Sub SeedMoves(ByVal head As String, ByVal unitCol As String)
        TestDb.Exec("delete from 物资_仓库 where 名称 like 'GT库%'")
        TestDb.Exec("insert into 物资_仓库 (名称) values ('GT库甲')")
        TestDb.Exec("insert into 物资_仓库 (名称) values ('GT库乙')")
        TestDb.Exec("delete from 物资_目录 where 名称 = 'GT物资笔'")
        TestDb.Exec("insert into 物资_目录 (名称, 规格, 单位) values ('GT物资笔', 'HB', '支')")
        Dim kf1 As Object = TestDb.Table("select ID from 物资_仓库 where 名称 = 'GT库甲'").Rows(0)(0)
        Dim kf2 As Object = TestDb.Table("select ID from 物资_仓库 where 名称 = 'GT库乙'").Rows(0)(0)
        Dim wz As Object = TestDb.Table("select ID from 物资_目录 where 名称 = 'GT物资笔'").Rows(0)(0)
        TestDb.Exec("delete from " & head & "明细 where " & head.Substring(3) & "ID in (select ID from " & head & " where 单号 like 'GT%')")
        TestDb.Exec("delete from " & head & " where 单号 like 'GT%'")
        Dim today As Date = Date.Today.AddHours(10)
        Dim sql As String = "insert into " & head & " (单号, 日期, 仓库ID, " & unitCol & ", 类别) values (@dh, @rq, @kf, 'GT单位', @lb)"
        TestDb.Exec(sql, "@dh", "GT001", "@rq", today, "@kf", kf1, "@lb", "出库")
        TestDb.Exec(sql, "@dh", "GT002", "@rq", today, "@kf", kf2, "@lb", "出库")
        TestDb.Exec(sql, "@dh", "GT003", "@rq", today.AddDays(-10), "@kf", kf1, "@lb", "出库")
        TestDb.Exec(sql, "@dh", "GT004", "@rq", today, "@kf", kf1, "@lb", "收料")
        Dim id As Object = TestDb.Table("select ID from " & head & " where 单号 = 'GT001'").Rows(0)(0)
        Dim lines As String = "insert into " & head & "明细 (" & head.Substring(3) & "ID, 物资ID, 数量, 单价, 金额) values (@id, @wz, @sl, 2, @je)"
        TestDb.Exec(lines, "@id", id, "@wz", wz, "@sl", 3, "@je", 6)
        TestDb.Exec(lines, "@id", id, "@wz", wz, "@sl", 2, "@je", 4)
    End Sub

    ''' <summary>
    ''' Outbound query: opens on 出库 and today, lists a warehouse's records of the day with their lines, or by voucher number.
    ''' </summary>
    <Fact()> _
    Public Sub OutboundQueryByKindWarehouseAndDate()
        TestDb.Start()
        SeedMoves("物资_出库", "领用单位")
        Dim f As New FrmCKCX
        f.Show()
        Assert.Equal("出库", f.cboLB.Text)
        Assert.Equal(Date.Today, f.dtpBegin.Value.Date)
        Assert.Contains("全部", f.cboKF.Items.Cast(Of Object).Select(Function(x) x.ToString()))
        f.cboKF.SelectedItem = "GT库甲"
        f.tsbFind.PerformClick()
        Assert.Equal(1, f.dgvInfo.Rows.Count)
        Assert.Equal("GT001", f.dgvInfo.Rows(0).Cells("单号").Value)
        Assert.Equal(2, f.dgvMX.Rows.Count)
        f.rdbPZH.Checked = True
        f.tbBegin.Text = "GT003"
        f.tsbFind.PerformClick()
        Assert.Equal(1, f.dgvInfo.Rows.Count)
        Assert.Equal(0, f.dgvMX.Rows.Count)
        f.Close()
    End Sub

    ''' <summary>
    ''' Inbound query: lists by kind, warehouse and date, with the lines and their sum.
    ''' </summary>
    <Fact()> _
    Public Sub InboundQueryByFilters()
        TestDb.Start()
        SeedMoves("物资_入库", "供货单位")
        Dim f As New FrmRKCX
        f.Show()
        f.cboKF.SelectedItem = "GT库甲"
        f.tsbFind.PerformClick()
        Assert.Equal(2, f.dgvInfo.Rows.Count)
        f.cboLB.SelectedItem = "收料"
        f.tsbFind.PerformClick()
        Assert.Equal(1, f.dgvInfo.Rows.Count)
        Assert.Equal("GT004", f.dgvInfo.Rows(0).Cells("单号").Value)
        f.cboLB.SelectedItem = "全部"
        f.rdbPZH.Checked = True
        f.txtBegin.Text = "GT001"
        f.tsbFind.PerformClick()
        Assert.Equal(1, f.dgvInfo.Rows.Count)
        Assert.Equal(2, f.dgvMX.Rows.Count)
        Assert.Equal("10.00", f.tslJJ.Text)
        f.Close()
    End Sub

    ''' <summary>
    ''' Stock issue: the 删除 button of a line removes it and the sum follows; other cells remove nothing.
    ''' </summary>
    <Fact()> _
    Public Sub IssueLineRemovedBySumFollows()
        TestDb.Start()
        Dim f As New FrmWZCK
        f.Show()
        Dim dt As DataTable = CType(f.dgvInfo.DataSource, DataView).Table
        dt.Rows.Add(1, "GT物资笔", "HB", "支", "", 3D, 2D, 6D)
        dt.Rows.Add(2, "GT物资纸", "A4", "包", "", 1D, 4.5D, 4.5D)
        Raise(f.dgvInfo, "OnCellContentClick", f.dgvInfo.Columns("名称").Index, 0)
        Assert.Equal(2, f.dgvInfo.Rows.Count)
        Assert.Equal("10.50", f.tslSum.Text)
        Raise(f.dgvInfo, "OnCellContentClick", f.dgvInfo.Columns("删除").Index, 0)
        Assert.Equal(1, f.dgvInfo.Rows.Count)
        Assert.Equal("GT物资纸", f.dgvInfo.Rows(0).Cells("名称").Value)
        Assert.Equal("4.50", f.tslSum.Text)
        f.Close()
    End Sub

    ''' <summary>Clicks a grid cell as the user would: the cell becomes current, then the grid raises the event.</summary>
    Private Sub Raise(ByVal dgv As DataGridView, ByVal method As String, ByVal col As Integer, ByVal row As Integer)
        dgv.CurrentCell = dgv.Rows(row).Cells(col)
        GetType(DataGridView).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dgv, New Object() {New DataGridViewCellEventArgs(col, row)})
    End Sub
End Class
