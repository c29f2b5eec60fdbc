Imports System.Reflection

''' <summary>
''' Program screens: children, attendance, health checks, vaccinations, scores, journals,
''' module switches, initialisation.
''' </summary>
Public Class ProgramTests

    ''' <summary>Adds a class and returns its ID (as the program reads it).</summary>
    Private Shared Function NewClass(ByVal strName As String, ByVal strXN As String) As Object
        TestDb.Exec("delete from 幼_班级 where NAME = @n", "@n", strName)
        TestDb.Exec("insert into 幼_班级 (NAME, 简称, XUENIAN) values (@n, @n, @x)", "@n", strName, "@x", strXN)
        Return TestDb.Table("select ID from 幼_班级 where NAME = @n", "@n", strName).Rows(0)(0)
    End Function

    ''' <summary>Adds a child and returns its ID.</summary>
    Private Shared Function NewChild(ByVal strName As String, ByVal objBJ As Object, Optional ByVal strXN As String = Nothing, _
                                     Optional ByVal strZT As String = Nothing, Optional ByVal strFQ As String = Nothing, Optional ByVal strMQ As String = Nothing) As Object
        TestDb.Exec("delete from 幼_儿童 where 姓名 = @n", "@n", strName)
        TestDb.Exec("insert into 幼_儿童 (学号, 姓名, 性别, 班级ID, 学年, 状态, 父亲电话, 母亲电话) values (@n, @n, N'男', @bj, @xn, @zt, @fq, @mq)", _
                    "@n", strName, "@bj", objBJ, "@xn", strXN, "@zt", strZT, "@fq", strFQ, "@mq", strMQ)
        Return TestDb.Table("select ID from 幼_儿童 where 姓名 = @n", "@n", strName).Rows(0)(0)
    End Function

    <Fact()> _
    Public Sub ChildrenQueryByOption()
        TestDb.Start()
        Dim bj1 As Object = NewClass("测YE班一", "2091")
        Dim bj2 As Object = NewClass("测YE班二", "2091")
        NewChild("测YE甲", bj1, "2091测", "测在园", "13900001", "13800001")
        NewChild("测YE乙", bj1, "2091测", "测离园", "13900002", "13800002")
        NewChild("测YE丙", bj2, "2092测", "测在园", "13900003", "13800003")
        Dim f As New FrmYECX
        f.Show()
        Assert.Contains("测离园", CType(f.cboZT.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))
        Assert.Contains("2092测", CType(f.cboNJ.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))
        f.txtXM.Text = "测YE"
        f.rdbXM.PerformClick()
        Assert.Equal(3, f.dgvInfo.Rows.Count)
        f.cboBJ.SelectedValue = bj1
        f.rdbBJ.PerformClick()
        Assert.Equal(2, f.dgvInfo.Rows.Count)
        f.cboNJ.Text = "2092测"
        f.rdbNJ.PerformClick()
        Assert.Equal("测YE丙", f.dgvInfo.Rows(0).Cells("姓名").Value)
        f.cboZT.Text = "测离园"
        f.rdbZT.PerformClick()
        Assert.Equal("测YE乙", f.dgvInfo.Rows(0).Cells("姓名").Value)
        f.txtFQDH.Text = "13900003"
        f.rdbFQDH.PerformClick()
        Assert.Equal("测YE丙", f.dgvInfo.Rows(0).Cells("姓名").Value)
        f.txtMQDH.Text = "1380000"
        f.rdbMQDH.PerformClick()
        Assert.Equal(3, f.dgvInfo.Rows.Count)
        f.Close()
    End Sub

    <Fact()> _
    Public Sub AttendanceOfChosenClassAndYear()
        TestDb.Start()
        Dim bj As Object = NewClass("测KQ班", "2093")
        Dim c1 As Object = NewChild("测KQ甲", bj)
        Dim c2 As Object = NewChild("测KQ乙", bj)
        TestDb.Exec("delete from 幼_考勤 where 儿童ID in (@a, @b)", "@a", c1, "@b", c2)
        Dim y As Integer = Date.Today.Year
        TestDb.Exec("insert into 幼_考勤 (儿童ID, 年, 月, 出勤天数) values (@a, @y, 3, 20), (@a, @y, 4, 18), (@b, @y, 3, 15), (@a, @y0, 3, 9)", _
                    "@a", c1, "@b", c2, "@y", y, "@y0", y - 1)
        Dim f As New FrmYEKQ
        f.Show()
        Assert.Contains(y.ToString(), f.cboYear.Items.Cast(Of Object).Select(Function(o) o.ToString()))
        Dim node As TreeNode = f.trvInfo.Nodes.Cast(Of TreeNode).SelectMany(Function(n) n.Nodes.Cast(Of TreeNode)).First(Function(n) n.Tag.Equals(bj))
        f.trvInfo.SelectedNode = node
        Assert.Equal(2, f.dgvInfo.Rows.Count)
        Dim rowA As DataGridViewRow = f.dgvInfo.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("姓名").Value = "测KQ甲")
        Assert.Equal(20, CInt(rowA.Cells("3月").Value))
        Assert.Equal(38, CInt(rowA.Cells("合计").Value))
        Assert.Equal(15, CInt(f.dgvInfo.Rows(1 - rowA.Index).Cells("合计").Value))
        f.cboYear.Text = (y - 1).ToString()
        Assert.Equal(9, CInt(f.dgvInfo.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("姓名").Value = "测KQ甲").Cells("合计").Value))
        f.Close()
    End Sub

    <Fact()> _
    Public Sub HealthChecksByOptionAndDates()
        TestDb.Start()
        Dim bj1 As Object = NewClass("测TJ班一", "2094")
        Dim bj2 As Object = NewClass("测TJ班二", "2095")
        Dim c1 As Object = NewChild("测TJ甲", bj1)
        Dim c2 As Object = NewChild("测TJ乙", bj2)
        TestDb.Exec("delete from 幼_体检 where 儿童ID in (@a, @b)", "@a", c1, "@b", c2)
        TestDb.Exec("insert into 幼_体检 (儿童ID, 日期, 身高, 体重, 结论) values (@a, @d1, 100, 16, N'正常'), (@a, @d2, 95, 15, N'正常'), (@b, @d1, 105, 18, N'偏胖')", _
                    "@a", c1, "@b", c2, "@d1", Date.Today.AddDays(-10), "@d2", Date.Today.AddDays(-400))
        Dim f As New FrmTJJL
        f.Show()
        f.txtXM.Text = "测TJ"
        f.btnFind.PerformClick()
        Assert.Equal(2, f.dgvInfo.Rows.Count)
        f.dtpBegin.Value = Date.Today.AddDays(-500)
        f.btnAll.PerformClick()
        Assert.Equal(3, f.dgvInfo.Rows.Count)
        f.cboBJ.SelectedValue = bj2
        f.rdbBJ.Checked = True
        Assert.Equal("偏胖", f.dgvInfo.Rows(0).Cells("结论").Value)
        f.cboNJ.Text = "2094"
        f.rdbNJ.Checked = True
        Assert.Equal(2, f.dgvInfo.Rows.Count)
        f.Close()
    End Sub

    <Fact()> _
    Public Sub VaccinationsByOptionAndDates()
        TestDb.Start()
        Dim bj As Object = NewClass("测JZ班", "2096")
        Dim c1 As Object = NewChild("测JZ甲", bj)
        Dim c2 As Object = NewChild("测JZ乙", bj)
        TestDb.Exec("delete from 幼_接种 where 儿童ID in (@a, @b)", "@a", c1, "@b", c2)
        TestDb.Exec("insert into 幼_接种 (儿童ID, 日期, 疫苗, 剂次) values (@a, @d1, N'麻疹', N'1'), (@b, @d1, N'麻疹', N'1'), (@b, @d2, N'乙肝', N'2')", _
                    "@a", c1, "@b", c2, "@d1", Date.Today.AddDays(-5), "@d2", Date.Today.AddDays(-400))
        Dim f As New FrmJZCX
        f.Show()
        f.txtXM.Text = "测JZ乙"
        f.btnFind.PerformClick()
        Assert.Equal(1, f.dgvInfo.Rows.Count)
        f.dtpBegin.Value = Date.Today.AddDays(-500)
        f.btnAll.PerformClick()
        Assert.Equal(2, f.dgvInfo.Rows.Count)
        f.cboBJ.SelectedValue = bj
        f.rdbBJ.Checked = True
        Assert.Equal(3, f.dgvInfo.Rows.Count)
        f.Close()
    End Sub

    <Fact()> _
    Public Sub ScoresByExamClassNameAndDates()
        TestDb.Start()
        Dim bj As Object = NewClass("测CJ班", "2097")
        Dim c1 As Object = NewChild("测CJ甲", bj)
        Dim c2 As Object = NewChild("测CJ乙", bj)
        TestDb.Exec("delete from 幼_成绩 where 儿童ID in (@a, @b)", "@a", c1, "@b", c2)
        TestDb.Exec("insert into 幼_成绩 (儿童ID, 考试名称, 科目, 成绩, 日期) values (@a, N'测期中', N'语言', 90, @d1), (@b, N'测期中', N'语言', 80, @d1), (@a, N'测期末', N'语言', 95, @d1), (@a, N'测去年', N'语言', 70, @d2)", _
                    "@a", c1, "@b", c2, "@d1", Date.Today.AddDays(-3), "@d2", Date.Today.AddDays(-400))
        Dim f As New FrmCJCX
        f.Show()
        f.cboKSMC.Text = "测期中"
        f.tsbFind.PerformClick()
        Assert.Equal(2, f.dgvInfo.Rows.Count)
        f.tstName.Text = "测CJ甲"
        f.tsbFind.PerformClick()
        Assert.Equal(90, CInt(f.dgvInfo.Rows(0).Cells("成绩").Value))
        f.cboKSMC.Text = ""
        f.cboNJ.Text = "2097"
        f.cboBJ.Text = "测CJ班"
        f.tsbFind.PerformClick()
        Assert.Equal(2, f.dgvInfo.Rows.Count)
        f.dtpBegin.Value = Date.Today.AddDays(-500)
        f.tsbFind.PerformClick()
        Assert.Equal(3, f.dgvInfo.Rows.Count)
        f.Close()
    End Sub

    <Fact()> _
    Public Sub JournalEditAndSave()
        TestDb.Start()
        TestDb.Exec("delete from 幼_日记 where 类别 in (N'测日记', N'测别类')")
        TestDb.Exec("insert into 幼_日记 (类别, 标题, 内容, 书写人, 日期) values (N'测日记', N'标题一', N'内容一', N'admin', @d1), (N'测日记', N'标题二', N'内容二', N'admin', @d2), (N'测日记', N'标题三', N'内容三', N'admin', @d3), (N'测别类', N'别的', N'', N'admin', @d1)", _
                    "@d1", New Date(2026, 1, 3), "@d2", New Date(2026, 1, 2), "@d3", New Date(2026, 1, 1))
        FrmRJGL.strLB = "测日记"
        Dim f As New FrmRJGL
        Try
            f.Show()
            Assert.Equal(3, f.dgvInfo.Rows.Count)
            Dim edit As Action(Of Integer) = Sub(row)
                                                 f.dgvInfo.CurrentCell = f.dgvInfo.Rows(row).Cells("标题")
                                                 GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
                                                     .Invoke(f.dgvInfo, New Object() {New DataGridViewCellEventArgs(f.dgvInfo.Columns("标题").Index, row)})
                                             End Sub
            edit(1)
            Assert.Equal("标题二", f.txtBT.Text)
            Assert.Equal("内容二", f.txtZW.Text)
            Assert.Equal("admin", f.cboSXR.Text)
            Assert.Equal(New Date(2026, 1, 2), f.dtpDate.Value.Date)
            f.txtBT.Text = "标题二改"
            f.btnSave.PerformClick()
            Assert.Equal(1, TestDb.Table("select ID from 幼_日记 where 类别 = N'测日记' and 标题 = N'标题二改'").Rows.Count)
            Dialogs.Clear()
            f.txtBT.Text = " "
            f.btnSave.PerformClick()
            Assert.Contains("标题不能为空！", Dialogs.Messages)
            edit(0)
            f.btnCancel.PerformClick()
            Assert.Equal("", f.txtBT.Text)
            edit(0)
            f.tsbAdd.PerformClick()
            Assert.Equal("", f.txtZW.Text)
            f.txtBT.Text = "新日记"
            f.btnSave.PerformClick()
            Assert.Equal(4, f.dgvInfo.Rows.Count)
            f.Close()
        Finally
            FrmRJGL.strLB = "校园日记"
        End Try
    End Sub

    ''' <summary>The one school row: an empty name is refused, the first save inserts, the next updates, the next open shows it.</summary>
    <Fact()> _
    Public Sub SchoolSavedAndReadBack()
        TestDb.Start()
        TestDb.Exec("delete from 幼_学校")
        Dialogs.Clear()
        Dim f As New FrmSchool
        f.Show()
        f.btnSave.PerformClick()
        Assert.Contains("名称不能为空！", Dialogs.Messages)
        f.txtMC.Text = "阳光幼儿园"
        f.txtDZ.Text = "一路"
        f.txtDH.Text = "123"
        f.txtBZ.Text = "备注"
        f.btnSave.PerformClick()
        f.txtDZ.Text = "二路"
        f.btnSave.PerformClick()
        f.Close()
        Assert.Equal(1, TestDb.Table("select ID from 幼_学校").Rows.Count)
        f = New FrmSchool
        f.Show()
        Assert.Equal({"阳光幼儿园", "二路", "123", "备注"}, {f.txtMC.Text, f.txtDZ.Text, f.txtDH.Text, f.txtBZ.Text})
        f.Close()
    End Sub

    <Fact()> _
    Public Sub ModuleSwitchesKeptInSettings()
        TestDb.Start()
        Dim s As 幼儿园管理系统.My.MySettings = 幼儿园管理系统.My.MySettings.Default
        Dim blnJG As Boolean = s.ModuleJG, blnKQHS As Boolean = s.ModuleKQHS
        Dim f As New FrmGNMK
        Try
            f.Show()
            Assert.Equal(blnJG, f.chkJG.Checked)
            f.chkJG.Checked = Not blnJG
            f.chkKQHS.Checked = Not blnKQHS
            Assert.Equal(Not blnJG, s.ModuleJG)
            Assert.Equal(Not blnKQHS, s.ModuleKQHS)
            Assert.Equal(f.chkSP.Checked, s.ModuleSP)
            s.Reload()
            Assert.Equal("KGDB", s.DataBase)
            Dim m As New FrmMain
            m.Show()
            Assert.Equal(s.ModuleJG, m.TabLeft.TabPages.Contains(m.TabJG))
            m.Close()
            f.Close()
        Finally
            s.ModuleJG = blnJG
            s.ModuleKQHS = blnKQHS
            s.Save()
        End Try
    End Sub

    <Fact()> _
    Public Sub InitialiseCaptionAndCancel()
        TestDb.Start()
        Database.strDialog = "测试初始化"
        Dim f As New FrmCSH
        f.Show()
        Assert.Equal("测试初始化", f.Text)
        f.btnCancel.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
