''' <summary>
''' Finance screens: fee collection (view), bookkeeping audit, income and expense items,
''' staff pay, payment reminders and messages.
''' </summary>
Public Class FinanceTests

    ''' <summary>Adds a class and returns its ID.</summary>
    Private Shared Function NewClass(ByVal strName As String) As Object
        TestDb.Exec("delete from 幼_班级 where NAME = @n", "@n", strName)
        TestDb.Exec("insert into 幼_班级 (NAME, 简称, XUENIAN) values (@n, @n, N'2090')", "@n", strName)
        Return TestDb.Table("select ID from 幼_班级 where NAME = @n", "@n", strName).Rows(0)(0)
    End Function

    ''' <summary>Adds a child with the father's and mother's phone and returns its ID.</summary>
    Private Shared Function NewChild(ByVal strName As String, ByVal objBJ As Object, ByVal strFQ As String, ByVal strMQ As String) As Object
        TestDb.Exec("delete from 幼_儿童 where 姓名 = @n", "@n", strName)
        TestDb.Exec("insert into 幼_儿童 (学号, 姓名, 班级ID, 父亲电话, 母亲电话) values (@n, @n, @bj, @fq, @mq)", _
                    "@n", strName, "@bj", objBJ, "@fq", strFQ, "@mq", strMQ)
        Return TestDb.Table("select ID from 幼_儿童 where 姓名 = @n", "@n", strName).Rows(0)(0)
    End Function

    ''' <summary>Runs the message loop until the condition holds (or two seconds pass).</summary>
    Private Shared Sub WaitFor(ByVal cond As Func(Of Boolean))
        Dim t As Date = Date.Now.AddSeconds(2)
        While Not cond() AndAlso Date.Now < t
            Application.DoEvents()
        End While
    End Sub

    <Fact()> _
    Public Sub FeeCollectionViewAndItsHandlers()
        TestDb.Start()
        Dim f As New FrmSFGL
        f.Show()
        For Each c As Control In New Control() {f.Panel1, f.pnlSF, f.Toolsf, f.dgvTemp}
            Assert.Same(f, c.Parent)
        Next
        Assert.Same(f.Panel2, f.mthSXRQ.Parent)
        Assert.Same(f.Panel2, f.mthJZRQ.Parent)
        Assert.Same(f.Panel3, f.pnlYE.Parent)
        Assert.Same(f.pnlYE, f.dgvYE.Parent)
        Assert.Same(f.cmsQF, f.dgvQF.ContextMenuStrip)
        Assert.Same(f.cmsJFJL, f.dgvJFJL.ContextMenuStrip)
        Assert.Same(f.cmsInfo, f.dgvInfo.ContextMenuStrip)
        For Each item As ToolStripItem In New ToolStripItem() {f.tsbSave_P, f.tsbQuit_sf, f.tsmAdd, f.tsmDel, f.tsmClose, f.tsbAll, f.tsbClear, f.tsbOK, f.tsbCancel}
            Assert.NotNull(item.Image)
        Next
        f.tsbCancel.PerformClick()
        Assert.False(f.pnlXM.Visible)
        f.timeInfo.Interval = 10
        f.timeInfo.Enabled = True
        WaitFor(Function() Not f.timeInfo.Enabled)
        Assert.False(f.timeInfo.Enabled)
        f.btnClose.PerformClick()
        Assert.True(f.IsDisposed)
        For Each close As Func(Of FrmSFGL, ToolStripItem) In New Func(Of FrmSFGL, ToolStripItem)() _
                {Function(x) x.tsmClose, Function(x) x.tsbQuit_sf, Function(x) x.tsmClose_qf, Function(x) x.tsmClose_jl}
            Dim f2 As New FrmSFGL
            f2.Show()
            close(f2).PerformClick()
            Assert.True(f2.IsDisposed)
        Next
    End Sub

    <Fact()> _
    Public Sub AuditListsRecordsAndLines()
        TestDb.Start()
        Dim bj As Object = NewClass("测JZ班")
        Dim et1 As Object = NewChild("测JZ甲", bj, Nothing, Nothing)
        Dim et2 As Object = NewChild("测JZ乙", bj, Nothing, Nothing)
        TestDb.Exec("delete from 幼_记账_明细")
        TestDb.Exec("delete from 幼_记账")
        Dim sql As String = "insert into 幼_记账 (流水号, 日期, 儿童ID, 拼音, 支付方式, 金额, 状态) values (@l, @d, @e, @p, @f, @j, @z)"
        TestDb.Exec(sql, "@l", "JZ001", "@d", New Date(2090, 3, 5, 10, 0, 0), "@e", et1, "@p", "cjzj", "@f", "现金", "@j", 300D, "@z", True)
        TestDb.Exec(sql, "@l", "JZ002", "@d", New Date(2090, 3, 6), "@e", et2, "@p", "cjzy", "@f", "现金", "@j", 200D, "@z", False)
        TestDb.Exec(sql, "@l", "JZ003", "@d", New Date(2090, 3, 6), "@e", et2, "@p", "cjzy", "@f", "刷卡", "@j", 100D, "@z", False)
        TestDb.Exec(sql, "@l", "JZ004", "@d", New Date(2090, 4, 1), "@e", et1, "@p", "cjzj", "@f", "现金", "@j", 50D, "@z", False)
        Dim id1 As Object = TestDb.Table("select ID from 幼_记账 where 流水号 = 'JZ001'").Rows(0)(0)
        Dim id2 As Object = TestDb.Table("select ID from 幼_记账 where 流水号 = 'JZ002'").Rows(0)(0)
        TestDb.Exec("insert into 幼_记账_明细 (记账ID, 项目, 金额) values (@i, N'保育费', 200), (@i, N'伙食费', 100), (@j, N'伙食费', 200)", "@i", id1, "@j", id2)
        Dim f As New FrmQZSH
        f.Show()
        f.dtpBegin.Value = New Date(2090, 3, 1)
        f.dtpEnd.Value = New Date(2090, 3, 31)
        f.cboZFFS.SelectedItem = "现金"
        f.btnFind.PerformClick()
        Assert.Equal(New String() {"JZ001", "JZ002"}, f.dgvInfo.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("流水号").Value.ToString).ToArray)
        Assert.Equal("测JZ班", f.dgvInfo.Rows(0).Cells("班级").Value)
        Assert.Equal(1, f.dgvInfo.Columns.Cast(Of DataGridViewColumn).Count(Function(c) c.DataPropertyName = "状态"))
        Assert.Equal(True, f.dgvInfo.Rows(0).Cells("状态").Value)
        Assert.Equal(2, f.dgvMX.Rows.Count)
        f.dgvInfo.CurrentCell = f.dgvInfo.Rows(1).Cells("流水号")
        Assert.Equal("伙食费", f.dgvMX.Rows(0).Cells("项目").Value)
        f.txtPY.Text = "cjzy"
        f.cboZFFS.SelectedItem = "全部"
        f.btnFind.PerformClick()
        Assert.Equal(2, f.dgvInfo.Rows.Count)
        f.txtLSH.Text = "JZ003"
        f.btnFind.PerformClick()
        Assert.Equal("刷卡", f.dgvInfo.Rows(0).Cells("支付方式").Value)
        Assert.Equal(0, f.dgvMX.Rows.Count)
        f.btnCopy.PerformClick()
        Assert.Contains("JZ003", Clipboard.GetText())
        f.btnET.PerformClick()
        Assert.False(f.dgvET.Visible)
        f.btnClose.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact()> _
    Public Sub ItemsOfTheChosenKind()
        TestDb.Start()
        TestDb.Exec("delete from 幼_收支项目")
        TestDb.Exec("insert into 幼_收支项目 (名称, 类别) values (N'测保育费', N'收入'), (N'测赞助', N'收入'), (N'测水电', N'支出')")
        Dim f As New FrmSZSZ
        f.Show()
        Assert.Equal(New String() {"测保育费", "测赞助"}, f.dgvInfo.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("名称").Value.ToString).ToArray)
        f.cboSZ_C.SelectedIndex = 1
        Assert.Equal(1, f.dgvInfo.Rows.Count)
        Assert.Equal("测水电", f.dgvInfo.Rows(0).Cells("名称").Value)
        f.tsbClose.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact()> _
    Public Sub StaffPayByDepartmentAndName()
        TestDb.Start()
        TestDb.Exec("delete from 幼_教工工资")
        TestDb.Exec("delete from 幼_教工")
        TestDb.Exec("insert into 幼_教工 (工号, 姓名, 部门) values ('G1', N'王老师', N'教学部'), ('G2', N'王阿姨', N'后勤部'), ('G3', N'李老师', N'教学部')")
        For Each r As DataRow In TestDb.Table("select ID from 幼_教工").Rows
            TestDb.Exec("insert into 幼_教工工资 (教工ID, 日期, 基本工资, 合计) values (@i, @d, 3000, 3000), (@i, @e, 3100, 3100)", _
                        "@i", r(0), "@d", New Date(2090, 1, 31), "@e", New Date(2090, 2, 28))
        Next
        Dim f As New FrmJGGZ
        f.Show()
        Assert.Equal(6, f.dgvInfo.Rows.Count)
        f.cboBM.SelectedItem = "教学部"
        f.tsbFind.PerformClick()
        Assert.Equal(4, f.dgvInfo.Rows.Count)
        f.tstName.Text = "王"
        f.tsbEdit.PerformClick()
        Assert.Equal(New String() {"王老师", "王老师"}, f.dgvInfo.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("姓名").Value.ToString).ToArray)
        f.cboBM.SelectedItem = "全部"
        f.tsbCancel.PerformClick()
        Assert.Equal(4, f.dgvInfo.Rows.Count)
        f.tsbClose.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>
    ''' FrmCFGL and FrmMsg: when shown, the children of the chosen class with their phones and the
    ''' messages; the clear buttons empty those grids.
    ''' </summary>
    <Fact()> _
    Public Sub RemindersAndMessagesListAndClear()
        TestDb.Start()
        Dim bj As Object = NewClass("测CF班")
        NewChild("测CF甲", bj, "13911110001", "13811110001")
        NewChild("测CF乙", bj, "13911110002", "13811110002")
        TestDb.Exec("delete from 幼_消息")
        TestDb.Exec("insert into 幼_消息 (手机, 姓名, 内容, 日期) values ('13911110001', N'测CF甲', N'请缴费', @d), ('13811110002', N'测CF乙', N'请缴费', @d)", "@d", New Date(2090, 5, 1))

        Dim f As New FrmCFGL
        f.Show()
        WaitFor(Function() f.dgvMsg.DataSource IsNot Nothing)
        f.cboBJ.SelectedItem = "测CF班"
        Assert.Equal(New String() {"13911110002", "13911110001"}, f.dgvInfo.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("父亲电话").Value.ToString).ToArray)
        Assert.Equal("13811110002", f.dgvInfo.Rows(0).Cells("母亲电话").Value)
        Assert.Equal(2, f.dgvMsg.Rows.Count)
        f.tsbClear.PerformClick()
        Assert.Equal(0, f.dgvInfo.Rows.Count)
        f.btnClear.PerformClick()
        Assert.Equal(0, f.dgvMsg.Rows.Count)
        f.btnClose.PerformClick()
        Assert.True(f.IsDisposed)

        Dim m As New FrmMsg
        m.Show()
        WaitFor(Function() m.dgvMsg.DataSource IsNot Nothing)
        m.cboBJ.SelectedItem = "测CF班"
        Assert.Equal(2, m.dgvInfo.Rows.Count)
        Assert.Equal("请缴费", m.dgvMsg.Rows(0).Cells("内容").Value)
        m.tsbClear.PerformClick()
        Assert.Equal(0, m.dgvInfo.Rows.Count)
        m.btnClear.PerformClick()
        Assert.Equal(0, m.dgvMsg.Rows.Count)
        m.btnClose.PerformClick()
        Assert.True(m.IsDisposed)
    End Sub
End Class
