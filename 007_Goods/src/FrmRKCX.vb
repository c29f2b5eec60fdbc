' Lists stock-in vouchers and their item lines, filtered by category, warehouse, and either a date
' range or a voucher-number prefix. Load opens the database and fills the filter boxes, then the
' find button runs the query handler, which binds both grids and shows the total amount.
Imports PriveRex.Data
Imports PriveRex.Invoice
Partial Public Class FrmRKCX

    Private db As Database                                   '定义数据库连接
    Private dvInfo As DataView                               '定义数据视图
    Private dtInfo As DataTable
    Private dtDetail As DataTable
    Private rptReport As gregn6Lib.GridppReport
    Private dtPrint As DataTable
    Private strLegalName As String                           '法定名称
    Private strInputTaxRate As String                        '进项税率

    ''' <summary>
    ''' Runs once per AppDomain, before the first FrmRKCX is created or any shared member is used.
    ''' </summary>
    Shared Sub New()
        ZalbeRa.Startup()
    End Sub

    '定义关闭按钮的事件代码
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Close()
    End Sub

    Private Sub tsbFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFind.Click
        ' Reuses the query handler with Nothing sender and event args, so that handler must not
        ' rely on either.
        btnOk_Click(Nothing, Nothing)
    End Sub

    Private Sub FrmRKCX_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        db = New Database
        cboLB.SelectedIndex = 0
        ' "全部" is added before the warehouse names, so selecting index 0 starts with no warehouse
        ' filter.
        cboKF.Items.Add("全部")
        sqlHelper.AddRMS(cboKF, "Warehouse")
        cboKF.SelectedIndex = 0
    End Sub

    '按类别、仓库和日期（或凭证号）列出入库单及其明细
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim args As New List(Of Object)
        ' "1 = 1" lets each optional filter be appended as " and ..." without checking whether it
        ' is the first.
        Dim strWhere As String = " where 1 = 1"
        If cboLB.Text <> "全部" Then
            strWhere &= " and r.类别 = @lb"
            ' The argument list holds name/value pairs in turn, shared by both queries below.
            args.AddRange(New Object() {"@lb", cboLB.Text})
        End If
        If cboKF.Text <> "全部" Then
            strWhere &= " and k.名称 = @kf"
            args.AddRange(New Object() {"@kf", cboKF.Text})
        End If
        If rdbPZH.Checked Then
            strWhere &= " and r.单号 like @dh"
            ' This is a prefix match, so input "R2" finds every voucher number starting with "R2".
            args.AddRange(New Object() {"@dh", txtBegin.Text & "%"})
        Else
            strWhere &= " and r.日期 >= @d1 and r.日期 < @d2"
            ' The exclusive upper bound of the day after the end date includes all of the end day:
            ' a range of the 5th to the 7th becomes >= 5th and < 8th.
            args.AddRange(New Object() {"@d1", dtpBegin.Value.Date, "@d2", dtpEnd.Value.Date.AddDays(1)})
        End If
        dtInfo = db.GetTable("select r.ID, r.单号, r.日期, k.名称 as 仓库, r.供货单位, r.类别, r.经手人, r.备注 from 物资_入库 r left join 物资_仓库 k on k.ID = r.仓库ID" & strWhere & " order by r.日期, r.单号", args.ToArray())
        dvInfo = New DataView(dtInfo)
        dgvInfo.DataSource = dvInfo
        ' Joins the same aliases r and k so the shared filter also applies to item lines.
        dtDetail = db.GetTable("select r.单号, w.名称, w.规格, w.单位, m.批号, m.数量, m.单价, m.金额 from 物资_入库明细 m join 物资_入库 r on r.ID = m.入库ID join 物资_目录 w on w.ID = m.物资ID left join 物资_仓库 k on k.ID = r.仓库ID" & strWhere & " order by r.单号, m.ID", args.ToArray())
        dgvMX.DataSource = dtDetail
        ' With no item lines, Compute yields DBNull, and Val of its empty text gives 0, so the
        ' total shows "0.00".
        tslJJ.Text = Format(Val(dtDetail.Compute("sum(金额)", "").ToString()), "0.00")
    End Sub

End Class
