' Lists vaccination records filtered by one chosen criterion (name prefix, school year or class)
' and a date range. Load fills the year and class lists, sets the start date, then checks the name
' option, which triggers the first listing. Every button and option change goes through ShowInfo,
' which rebuilds the filter in mWhere, replaces the grid's data and updates the count.
Imports ZalbeRa
Public Class FrmJZCX

    Private mDataTable As DataTable
    Private mWhere As String


    ''' <summary>
    ''' 关闭窗体
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' All and Find make the identical ShowInfo call here.
    ''' </summary>
    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.Click
        Call ShowInfo()
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Call ShowInfo()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so changing the selected option among these
    ''' buttons runs ShowInfo once per button whose state changed.
    ''' </summary>
    Private Sub rdbXM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbXM.CheckedChanged
        Call ShowInfo()
    End Sub

    Private Sub rdbNJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbNJ.CheckedChanged
        Call ShowInfo()
    End Sub

    Private Sub rdbBJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbBJ.CheckedChanged
        Call ShowInfo()
    End Sub

    Private Sub FrmJZCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim db As New Database
        cboNJ.DataSource = db.GetTable("select distinct XUENIAN from 幼_班级 order by XUENIAN")
        cboNJ.DisplayMember = "XUENIAN"
        cboBJ.DataSource = db.GetTable("select ID, NAME from 幼_班级 order by NAME")
        cboBJ.ValueMember = "ID"
        cboBJ.DisplayMember = "NAME"
        ' Default range runs from one year ago up to the end picker's date.
        dtpBegin.Value = Date.Today.AddYears(-1)
        rdbXM.Checked = True   ' 引发 rdbXM_CheckedChanged，列出记录
    End Sub

    ''' <summary>
    ''' 按所选条件（姓名、学年或班级）和日期列出接种记录
    ''' </summary>
    Private Sub ShowInfo()
        Dim objValue As Object
        If rdbNJ.Checked Then
            ' The year is matched against the combo's displayed text, not a bound value.
            mWhere = "c.XUENIAN = @v" : objValue = cboNJ.Text
        ElseIf rdbBJ.Checked Then
            mWhere = "b.班级ID = @v" : objValue = cboBJ.SelectedValue
        Else
            ' Prefix match: "Li" becomes "Li%", and an empty box gives "%", which matches every
            ' name.
            mWhere = "b.姓名 like @v" : objValue = txtXM.Text.Trim & "%"
        End If
        ' Adding one day to the end date with "<" makes the end day inclusive: an end of 3/10
        ' gives a bound before 3/11 00:00. The left join keeps children without a class, but the
        ' year and class filters still exclude them.
        mDataTable = New Database().GetTable("select b.学号, b.姓名, c.NAME as 班级, a.日期, a.疫苗, a.剂次, a.备注 " _
            & "from 幼_接种 a join 幼_儿童 b on a.儿童ID = b.ID left join 幼_班级 c on b.班级ID = c.ID " _
            & "where " & mWhere & " and a.日期 >= @d1 and a.日期 < @d2 order by a.日期, b.学号", _
            "@v", objValue, "@d1", dtpBegin.Value.Date, "@d2", dtpEnd.Value.Date.AddDays(1))
        dgvInfo.DataSource = mDataTable
        tslZT.Text = "共 " & mDataTable.Rows.Count & " 条记录"
    End Sub

End Class
