' Lists outbound goods records and their line items. On load the form creates its Database and
' fills the category, type, date and warehouse controls. The find button runs Query, which builds
' one parameterised WHERE clause from the category, the warehouse, and either a voucher-number
' prefix or a date range. The same clause and arguments feed both the header query and the detail
' query, so the two grids show matching records.
Imports gregn6Lib
Imports System.Data
Imports System.Data.SqlClient
Imports System

Public Class FrmCKCX
    Private db As Database
    Dim dtInfo As DataTable
    Dim dvInfo As DataView

    Dim report As GridppReport
    Dim dtDetail As DataTable
    Dim dtPrint As DataTable
    Dim strQuery As String
    Dim strFilter As String
    Sub InitOptions()
        '添加查询类别
        cboLB.Items.Add("收料")
        cboLB.Items.Add("出库")
        ' Index 1 is 出库, so the form opens on outbound records.
        cboLB.SelectedIndex = 1
        Dim stOString As String
        stOString = "称重-自主/转账/销帐"
        '在仓库类别下拉框中添加正常库或垫资库
        cboLX.Items.Add(stOString)
        cboLX.SelectedIndex = 0
        RiQi()
    End Sub
    '根据窗体打开时，日期选择框允许输入的日期
    Private Sub RiQi()
        Dim ODate As Date = Date.Today
        Dim S1 As String
        S1 = ODate.ToString("yyyy-MM-dd")
        ' Both pickers start on the same value, so the first range spans a single day.
        Me.dtpBegin.Text = S1
        Me.dtpEnd.Text = S1
    End Sub
    Private Sub LoadWarehouses()
        cboKF.Items.Clear()
        sqlHelper.AddRMS(cboKF, "Warehouse")
        ' 全部 is added after the loaded warehouses, so index 0 picks the first loaded one, or 全部
        ' when none load.
        cboKF.Items.Add("全部")
        cboKF.SelectedIndex = 0
    End Sub
    '退出当前页面
    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
    Private Sub tsbFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbFind.Click
        Query(Nothing, Nothing)
    End Sub
    Private Sub FrmCKCX_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Query relies on db, so db is created before the find button can be used.
        db = New Database
        InitOptions()
        LoadWarehouses()
    End Sub
    '按类别、仓库和日期（或凭证号）列出出库单及其明细
    Private Sub Query(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim args As New List(Of Object)
        ' The filter is rebuilt from scratch on each query, so conditions never pile up across
        ' searches.
        strFilter = " where c.类别 = @lb"
        args.AddRange(New Object() {"@lb", cboLB.Text})
        If cboKF.Text <> "全部" Then
            strFilter &= " and k.名称 = @kf"
            args.AddRange(New Object() {"@kf", cboKF.Text})
        End If
        If rdbPZH.Checked Then
            strFilter &= " and c.单号 like @dh"
            ' Entering CK01 searches for CK01%, matching every voucher number that starts with it.
            args.AddRange(New Object() {"@dh", tbBegin.Text & "%"})
        Else
            strFilter &= " and c.日期 >= @d1 and c.日期 < @d2"
            ' With both pickers on the same day, d1 is that day at 00:00 and d2 the next midnight,
            ' so the end day is fully included.
            args.AddRange(New Object() {"@d1", dtpBegin.Value.Date, "@d2", dtpEnd.Value.Date.AddDays(1)})
        End If
        ' The left join keeps records with no matching warehouse and shows their 仓库 as null, but
        ' any warehouse filter excludes them.
        strQuery = "select c.ID, c.单号, c.日期, k.名称 as 仓库, c.领用单位, c.类别, c.经手人, c.备注 from 物资_出库 c left join 物资_仓库 k on k.ID = c.仓库ID" & strFilter & " order by c.日期, c.单号"
        dtInfo = db.GetTable(strQuery, args.ToArray())
        dvInfo = New DataView(dtInfo)
        dgvInfo.DataSource = dvInfo
        ' This reuses strFilter and args, so the aliases c and k must exist here too; the inner
        ' joins drop lines with no matching header or catalog item.
        dtDetail = db.GetTable("select c.单号, w.名称, w.规格, w.单位, m.批号, m.数量, m.单价, m.金额 from 物资_出库明细 m join 物资_出库 c on c.ID = m.出库ID join 物资_目录 w on w.ID = m.物资ID left join 物资_仓库 k on k.ID = c.仓库ID" & strFilter & " order by c.单号, m.ID", args.ToArray())
        dgvMX.DataSource = dtDetail
    End Sub
End Class
