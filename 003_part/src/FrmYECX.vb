' Searches child records by one criterion at a time and shows the matches in a grid. Load fills
' the class, school-year and status combo boxes from the database. Clicking any option button
' calls QueryInfo. QueryInfo builds a WHERE clause from the checked option, passes the entered or
' selected value as the @v parameter, binds the result table to the grid, and reports the row
' count in the status label.
Imports PublicDll
Partial Public Class FrmYECX
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds only the latest search result; each query replaces it rather than adding to it.
    ''' </summary>
    Dim dtbInfo As DataTable
    Dim strSQL As String

    ''' <summary>
    ''' Runs once, before the first form instance is created or any shared member is used.
    ''' </summary>
    Shared Sub New()
        ZalbeRa.Startup()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handling Click rather than CheckedChanged reruns the search even when this option is already
    ''' selected.
    ''' </summary>
    Private Sub rdbMQDH_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbMQDH.Click
        QueryInfo()
    End Sub

    Private Sub rdbXM_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbXM.Click
        QueryInfo()
    End Sub

    Private Sub rdbNJ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbNJ.Click
        QueryInfo()
    End Sub

    Private Sub rdbZT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbZT.Click
        QueryInfo()
    End Sub

    Private Sub rdbBJ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbBJ.Click
        QueryInfo()
    End Sub

    Private Sub rdbFQDH_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbFQDH.Click
        QueryInfo()
    End Sub

    Private Sub FrmYECX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim db As New Database
        ' ValueMember is ID, so the class search filters on 班级ID while the user sees NAME.
        cboBJ.DataSource = db.GetTable("select ID, NAME from 幼_班级 order by NAME")
        cboBJ.ValueMember = "ID"
        cboBJ.DisplayMember = "NAME"
        ' Only distinct non-null values already present on child records are offered.
        cboNJ.DataSource = db.GetTable("select distinct 学年 from 幼_儿童 where 学年 is not null order by 学年")
        cboNJ.DisplayMember = "学年"
        cboZT.DataSource = db.GetTable("select distinct 状态 from 幼_儿童 where 状态 is not null order by 状态")
        cboZT.DisplayMember = "状态"
    End Sub

    ''' <summary>
    ''' 按所点的选项查询幼儿
    ''' </summary>
    Private Sub QueryInfo()
        Dim strWhere As String
        Dim objValue As Object
        ' The first checked option wins; if none is checked, the final Else searches by name.
        If rdbMQDH.Checked Then
            ' The trailing % makes this a prefix match, so "139" finds numbers starting with 139,
            ' and an empty box matches every non-null number.
            strWhere = "a.母亲电话 like @v" : objValue = txtMQDH.Text.Trim & "%"
        ElseIf rdbNJ.Checked Then
            strWhere = "a.学年 = @v" : objValue = cboNJ.Text
        ElseIf rdbZT.Checked Then
            strWhere = "a.状态 = @v" : objValue = cboZT.Text
        ElseIf rdbBJ.Checked Then
            strWhere = "a.班级ID = @v" : objValue = cboBJ.SelectedValue
        ElseIf rdbFQDH.Checked Then
            strWhere = "a.父亲电话 like @v" : objValue = txtFQDH.Text.Trim & "%"
        Else
            strWhere = "a.姓名 like @v" : objValue = txtXM.Text.Trim & "%"
        End If
        ' The left join keeps children with no matching class, leaving 班级 null for them.
        strSQL = "select a.学号, a.姓名, a.性别, a.出生日期, b.NAME as 班级, a.学年, a.状态, a.父亲电话, a.母亲电话, a.家庭住址, a.入园日期 " _
               & "from 幼_儿童 a left join 幼_班级 b on a.班级ID = b.ID where " & strWhere & " order by a.学号"
        dtbInfo = New Database().GetTable(strSQL, "@v", objValue)
        dgvInfo.DataSource = dtbInfo
        tslZT.Text = "共 " & dtbInfo.Rows.Count & " 名幼儿"
    End Sub

End Class
