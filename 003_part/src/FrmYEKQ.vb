' Shows, for a class picked in a tree grouped by school year and a year picked in a combo box,
' each child's attendance days for every month plus a yearly total. On load, FillCondition fills
' both selectors while blnFlag is set, so their change events skip the query, and then calls
' ShowKQ once. Later tree or year changes re-run ShowKQ.
Imports System.Web.Mail
Imports PublicDll

Partial Public Class FrmYEKQ

    ''''''将要打印的数据集
    Dim dvPrint As DataView
    ''''''设备器材临时表
    Dim dtEquipment As DataTable
    ''''''临时实体表
    Dim dtEntity As DataTable

    Dim blnFlag As Boolean

    Dim strTemp1, strTemp2, strTemp3, strTemp4, strTemp5 As String


    ''' <summary>
    ''' Runs once, before the first form instance is created.
    ''' </summary>
    Shared Sub New()
        PriveRexSoft.Startup()
    End Sub


    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        ' A form opened with ShowDialog is hidden here, not disposed.
        Me.Close()
    End Sub

    Private Sub FrmYEKQ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call FillCondition()
    End Sub

    ''' <summary>
    ''' 填充班级树、年份列表和所选班级、年份的幼儿考勤
    ''' </summary>
    Private Sub FillCondition()
        Dim db As New Database
        blnFlag = True   ' 填充时不随选择刷新表格
        cboYear.Items.Clear()
        For Each drYear As DataRow In db.GetTable("select distinct 年 from 幼_考勤 order by 年").Rows
            cboYear.Items.Add(drYear("年").ToString())
        Next
        ' Adds the current year even when it has no attendance rows, so setting Text next always
        ' matches a listed item.
        If Not cboYear.Items.Contains(Date.Today.Year.ToString()) Then cboYear.Items.Add(Date.Today.Year.ToString())
        cboYear.Text = Date.Today.Year.ToString()

        trvInfo.Nodes.Clear()
        Dim nodeXN As TreeNode = Nothing
        For Each drBJ As DataRow In db.GetTable("select ID, NAME, XUENIAN from 幼_班级 order by XUENIAN, NAME").Rows
            ' Relies on the query ordering by XUENIAN, so rows of one school year are adjacent and
            ' share a single parent node.
            If nodeXN Is Nothing OrElse nodeXN.Text <> drBJ("XUENIAN").ToString() Then nodeXN = trvInfo.Nodes.Add(drBJ("XUENIAN").ToString())
            ' Only class nodes carry a Tag (the class ID), so ShowKQ ignores a selected
            ' school-year node.
            nodeXN.Nodes.Add(drBJ("NAME").ToString()).Tag = drBJ("ID")
        Next
        trvInfo.ExpandAll()
        ' Every school-year node is created together with its first class, so Nodes(0).Nodes(0)
        ' exists whenever any node does.
        If trvInfo.Nodes.Count > 0 Then trvInfo.SelectedNode = trvInfo.Nodes(0).Nodes(0)
        blnFlag = False
        ShowKQ()
    End Sub

    ''' <summary>
    ''' 换了班级或年份，重列考勤
    ''' </summary>
    Private Sub Condition_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles trvInfo.AfterSelect, cboYear.SelectedIndexChanged
        If Not blnFlag Then ShowKQ()
    End Sub

    ''' <summary>
    ''' 所选班级的幼儿在所选年份各月的出勤天数
    ''' </summary>
    Private Sub ShowKQ()
        If trvInfo.SelectedNode Is Nothing OrElse trvInfo.SelectedNode.Tag Is Nothing Then Return
        Dim strSQL As String = "select a.学号, a.姓名"
        For i As Integer = 1 To 12
            ' For i = 3 this builds column [3月]; a month without records sums to NULL.
            strSQL &= ", sum(case when k.月 = " & i & " then k.出勤天数 end) as [" & i & "月]"
        Next
        ' The year test sits in the join, not the where clause, so children with no records that
        ' year still appear.
        strSQL &= ", sum(k.出勤天数) as [合计] from 幼_儿童 a left join 幼_考勤 k on k.儿童ID = a.ID and k.年 = @year " _
                & "where a.班级ID = @bj group by a.ID, a.学号, a.姓名 order by a.学号"
        dtEntity = New Database().GetTable(strSQL, "@year", CInt(cboYear.Text), "@bj", trvInfo.SelectedNode.Tag)
        dgvInfo.DataSource = dtEntity
        tslZT.Text = trvInfo.SelectedNode.Text & " " & cboYear.Text & "年：共 " & dtEntity.Rows.Count & " 名幼儿"
    End Sub

End Class
