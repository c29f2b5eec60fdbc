Public Class JBCXTests

    Private Const XN As String = "JBCX学年"

    Private Shared Function Rows(ByVal f As FrmJBCX) As List(Of String)
        Return f.dgvInfo.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("姓名").Value & " " & r.Cells("班级").Value & " " & r.Cells("年月份").Value & " " & CInt(r.Cells("收费额").Value))).Where(Function(s) s.StartsWith("JBCX")).ToList()
    End Function

    ''' <summary>
    ''' Fees of children in two classes over two months: Find lists them by class, school year, name and dates; All drops the filters.
    ''' </summary>
    <Fact()> _
    Public Sub FindFeesByClassYearNameAndDates()
        TestDb.Start()
        Database.strUser = "admin"
        TestDb.Exec("delete from 幼_缴费登记_缴费内容 where 登记ID in (select ID from 幼_缴费登记 where 学年=@xn)", "@xn", XN)
        TestDb.Exec("delete from 幼_缴费登记 where 学年=@xn", "@xn", XN)
        TestDb.Exec("delete from 幼_儿童 where 学年=@xn", "@xn", XN)
        TestDb.Exec("delete from 幼_班级 where XUENIAN=@xn", "@xn", XN)
        For Each bj As String In {"JBCX甲班", "JBCX乙班"}
            TestDb.Exec("insert into 幼_班级 (NAME, 简称, XUENIAN) values (@n, @j, @xn)", "@n", bj, "@j", bj, "@xn", XN)
        Next
        Dim children(,) As String = {{"9901", "JBCX张一", "JBCX甲班"}, {"9902", "JBCX张二", "JBCX甲班"}, {"9903", "JBCX李三", "JBCX乙班"}}
        For i As Integer = 0 To 2
            Dim bjID As Object = TestDb.Table("select ID from 幼_班级 where NAME=@n", "@n", children(i, 2)).Rows(0)(0)
            TestDb.Exec("insert into 幼_儿童 (学号, 姓名, 性别, 班级ID, 学年) values (@xh, @xm, @xb, @bj, @xn)", "@xh", children(i, 0), "@xm", children(i, 1), "@xb", "男", "@bj", bjID, "@xn", XN)
            Dim etID As Object = TestDb.Table("select ID from 幼_儿童 where 学号=@xh and 学年=@xn", "@xh", children(i, 0), "@xn", XN).Rows(0)(0)
            For m As Integer = 3 To 4
                TestDb.Exec("insert into 幼_缴费登记 (班级ID, 儿童ID, 班级, 学年, 日期) values (@bj, @et, @bjmc, @xn, @rq)", "@bj", bjID, "@et", etID, "@bjmc", children(i, 2), "@xn", XN, "@rq", New Date(2025, m, 10))
                Dim djID As Object = TestDb.Table("select max(ID) from 幼_缴费登记 where 儿童ID=@et", "@et", etID).Rows(0)(0)
                TestDb.Exec("insert into 幼_缴费登记_缴费内容 (登记ID, 年, 月, 合计) values (@dj, @n, @y, @hj)", "@dj", djID, "@n", 2025, "@y", m, "@hj", 100 * m + i)
            Next
        Next

        Dim f As New FrmJBCX
        f.Show()
        f.cboBJ.SelectedValue = "JBCX甲班"
        f.cboNJ.SelectedValue = XN
        f.txtXM.Text = ""
        f.dtpBegin.Value = New Date(2025, 3, 1)
        f.dtpEnd.Value = New Date(2025, 3, 31)
        f.btnFind.PerformClick()
        Assert.Equal({"JBCX张一 JBCX甲班 2025-3 300", "JBCX张二 JBCX甲班 2025-3 301"}, Rows(f))

        f.dtpEnd.Value = New Date(2025, 4, 30)
        f.cboBJ.SelectedValue = "JBCX乙班"
        f.txtXM.Text = "JBCX李"
        f.btnFind.PerformClick()
        Assert.Equal({"JBCX李三 JBCX乙班 2025-3 302", "JBCX李三 JBCX乙班 2025-4 402"}, Rows(f))

        f.txtXM.Text = "JBCX张"
        f.btnFind.PerformClick()
        Assert.Empty(Rows(f))

        f.btnAll.PerformClick()
        Assert.Equal(6, Rows(f).Count)
        f.btnClose.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>
    ''' The school, menu, health, evaluation and system screens open with their controls, and their close button closes them.
    ''' </summary>
    <Fact()> _
    Public Sub OtherScreensOpenAndClose()
        TestDb.Start()
        Dim forms As New Dictionary(Of Form, String) From {
            {New FrmAbout, "OKButton"}, {New FrmBJSZ, "tsbClose"}, {New FrmBMSZ, "tsbClose"}, {New FrmCJLR, "tsbClose"},
            {New FrmCMGL, "tsbClose"}, {New FrmJBDJ, "tsbClose"}, {New FrmJSGL, "tsbClose"}, {New FrmNJSZ, "tsbClose"},
            {New FrmOption, "btnClose1"}, {New FrmPJCX, "tsbClose"}, {New FrmPJLR, "tsbClose"}, {New FrmPJSZ, "tsbClose"},
            {New FrmSchool, "btnClose"}, {New FrmSPAP, "btnClose"}, {New FrmSPCX, "btnClose"}, {New FrmSRCX, "btnClose"},
            {New FrmSwitch, "btnExit"}, {New FrmCreatDb, "btnClose"}, {New FrmDataSet, Nothing}}
        For Each kv In forms
            Dim f As Form = kv.Key
            f.Show()
            Assert.True(f.Controls.Count > 0, f.Name)
            If kv.Value Is Nothing Then
                f.Close()
            ElseIf f.Controls.Find(kv.Value, True).Length > 0 Then
                CType(f.Controls.Find(kv.Value, True)(0), Button).PerformClick()
            Else
                f.Controls.OfType(Of ToolStrip)().Select(Function(t) t.Items(kv.Value)).First(Function(i) i IsNot Nothing).PerformClick()
            End If
            Assert.True(f.IsDisposed, f.Name)
        Next
    End Sub
End Class
