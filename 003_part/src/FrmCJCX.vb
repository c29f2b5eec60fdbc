' Lists children's exam scores filtered by exam name, school year, class, name prefix and date
' range. Load fills the three filter combo boxes from distinct database values and clears their
' selection, so an empty filter means no limit. The query runs in timeInfo_Tick, which fires on
' the timer and is also called directly by the find button. Its rows go into mtbList, which is
' shown in dgvInfo, and the row count goes to the status label.
Imports PublicDll.ControlCollection
Imports PublicDll.DbOperate.Financial
Imports PublicDll.DbOperate
Imports PublicDll.DbOperate.Information
Imports PublicDll.Log
Imports System.Windows.Forms
Partial Public Class FrmCJCX
    '用来存放数据的DataTable
    Private mData As System.Data.DataView
    Private mtbVideo As System.Data.DataTable
    Private mtbList As System.Data.DataTable
    Private mrowNode As System.Data.DataRow
    Private mstrTitle As String
    Private mstrValue As String
    '用于传递参数，0-添加，1-删除，2-添加，3-修改，4-添加，5-删除
    '6-复制，7-查询幼儿基本信息
    Private mintFlag As Int32
    '是否查询
    Private mblnCX As Boolean
    Private mstrJSBH As String
    Private mstrType As String
    Private mstrJsr As String
    Private mstrBt As String

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Close()
    End Sub
    Private Sub tsbFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFind.Click
        ' Runs the timer's query at once instead of waiting for the next tick, so timeInfo_Tick
        ' must accept Nothing for both sender and e.
        timeInfo_Tick(Nothing, Nothing)
    End Sub

    Private Sub FrmCJCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim db As New Database
        cboKSMC.DataSource = db.GetTable("select distinct 考试名称 from 幼_成绩 where 考试名称 is not null order by 考试名称")
        cboKSMC.DisplayMember = "考试名称"
        cboNJ.DataSource = db.GetTable("select distinct XUENIAN from 幼_班级 order by XUENIAN")
        cboNJ.DisplayMember = "XUENIAN"
        cboBJ.DataSource = db.GetTable("select NAME from 幼_班级 order by NAME")
        cboBJ.DisplayMember = "NAME"
        ' Clearing the selections leaves the combo text empty, which the query's "= ''" tests
        ' treat as no limit on that field.
        cboKSMC.SelectedIndex = -1
        cboNJ.SelectedIndex = -1
        cboBJ.SelectedIndex = -1
        ' By default the range covers the past year up to dtpEnd.
        dtpBegin.Value = Date.Today.AddYears(-1)
    End Sub

    ''' <summary>
    ''' 按考试、学年、班级、姓名和日期列出成绩；条件为空时不限。sender、e 可为 Nothing
    ''' </summary>
    Private Sub timeInfo_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timeInfo.Tick
        ' @d2 is the day after dtpEnd and is compared with "<", so the whole end day counts: an
        ' end of 5 May keeps dates before 6 May 00:00. The name matches as a prefix, so "王"
        ' becomes "王%". The left join keeps children without a class, but those rows fail any
        ' non-empty year or class filter.
        mtbList = New Database().GetTable("select b.学号, b.姓名, c.NAME as 班级, a.考试名称, a.科目, a.成绩, a.日期 " _
            & "from 幼_成绩 a join 幼_儿童 b on a.儿童ID = b.ID left join 幼_班级 c on b.班级ID = c.ID " _
            & "where (@ks = '' or a.考试名称 = @ks) and (@nj = '' or c.XUENIAN = @nj) and (@bj = '' or c.NAME = @bj) " _
            & "and b.姓名 like @xm and a.日期 >= @d1 and a.日期 < @d2 order by a.考试名称, b.学号, a.科目", _
            "@ks", cboKSMC.Text, "@nj", cboNJ.Text, "@bj", cboBJ.Text, "@xm", tstName.Text.Trim & "%", _
            "@d1", dtpBegin.Value.Date, "@d2", dtpEnd.Value.Date.AddDays(1))
        dgvInfo.DataSource = mtbList
        tslZT.Text = "共 " & mtbList.Rows.Count & " 条成绩"
    End Sub

    Private Sub dgvInfo_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellDoubleClick

    End Sub
End Class
