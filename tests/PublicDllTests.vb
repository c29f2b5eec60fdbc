Public Class PublicDllTests

    Private Shared Function UserID(ByVal strName As String) As Integer
        Return CInt(TestDb.Table("select ID from 系统_用户 where 用户名=@n", "@n", strName).Rows(0)("ID"))
    End Function

    Private Shared Sub SelectRow(ByVal dgv As DataGridView, ByVal strCol As String, ByVal v As Object)
        For Each r As DataGridViewRow In dgv.Rows
            If Object.Equals(r.Cells(strCol).Value, v) Then
                dgv.CurrentCell = r.Cells(strCol)
                Return
            End If
        Next
        Throw New Exception("row not found: " & CStr(v))
    End Sub

    ''' <summary>FrmUser: add a user, refuse an empty name and mismatched passwords, then edit it.</summary>
    <Fact()> _
    Public Sub UserAddAndEdit()
        TestDb.Start()
        TestDb.Exec("delete from 系统_用户 where 用户名 like 'pdt_u%'")
        Dim f As New FrmUser
        f.Show()
        Dialogs.Clear()
        f.tsbAdd.PerformClick()
        f.btnSave.PerformClick()
        Assert.Contains("用户名不能为空！", Dialogs.Messages)
        f.txtName.Text = "pdt_u1"
        f.txtPW.Text = "a"
        f.txtPWRE.Text = "b"
        f.btnSave.PerformClick()
        Assert.Contains("两次输入的密码不一致！", Dialogs.Messages)
        Assert.Equal(0, TestDb.Table("select ID from 系统_用户 where 用户名='pdt_u1'").Rows.Count)
        f.txtPWRE.Text = "a"
        f.btnSave.PerformClick()
        Dim id As Integer = UserID("pdt_u1")
        SelectRow(f.dgvInfo, "用户名", "pdt_u1")
        f.tsbEdit.PerformClick()
        Assert.Equal(CStr(id), f.txtID.Text)
        Assert.Equal("a", f.txtPW.Text)
        f.txtName.Text = "pdt_u2"
        f.btnSave.PerformClick()
        Assert.Equal(id, UserID("pdt_u2"))
        Assert.Equal(0, TestDb.Table("select ID from 系统_用户 where 用户名='pdt_u1'").Rows.Count)
        f.Close()
    End Sub

    ''' <summary>FrmXGMM: wrong old password, empty and mismatched new ones are refused; then it is stored.</summary>
    <Fact()> _
    Public Sub ChangeOwnPassword()
        TestDb.Start()
        TestDb.Exec("delete from 系统_用户 where 用户名='pdt_x'")
        TestDb.Exec("insert into 系统_用户 (用户名, 拼音, 密码) values ('pdt_x', 'x', 'old')")
        Dim strID As String = Database.strUserID
        Database.strUserID = CStr(UserID("pdt_x"))
        Try
            Dim f As New FrmXGMM
            f.Show()
            Dialogs.Clear()
            f.txtYMM.Text = "bad"
            f.txtNewPW.Text = "n1"
            f.txtPWRE.Text = "n1"
            f.btnSave.PerformClick()
            f.txtYMM.Text = "old"
            f.txtPWRE.Text = "n2"
            f.btnSave.PerformClick()
            f.txtNewPW.Text = ""
            f.txtPWRE.Text = ""
            f.btnSave.PerformClick()
            Assert.Equal({"原密码错误！", "两次输入的新密码不一致！", "新密码不能为空！"}, Dialogs.Messages.ToArray())
            Assert.Equal("old", CStr(TestDb.Table("select 密码 from 系统_用户 where 用户名='pdt_x'").Rows(0)(0)))
            f.txtNewPW.Text = "n1"
            f.txtPWRE.Text = "n1"
            f.btnSave.PerformClick()
            Assert.Equal("n1", CStr(TestDb.Table("select 密码 from 系统_用户 where 用户名='pdt_x'").Rows(0)(0)))
            Assert.True(f.IsDisposed)
        Finally
            Database.strUserID = strID
        End Try
    End Sub

    ''' <summary>FrmQXFP: ticking stores a right for the selected user, the form shows it again, clear all removes them.</summary>
    <Fact()> _
    Public Sub AssignRights()
        TestDb.Start()
        TestDb.Exec("delete from 系统_用户 where 用户名='pdt_q'")
        TestDb.Exec("insert into 系统_用户 (用户名, 拼音, 密码) values ('pdt_q', 'q', 'q')")
        Dim id As Integer = UserID("pdt_q")
        TestDb.Exec("delete from 系统_权限 where 用户ID=@id", "@id", id)
        Dim f As New FrmQXFP
        f.Show()
        SelectRow(f.dgvInfo, "用户名", "pdt_q")
        Dim i As Integer = f.List.Items.IndexOf("FrmYECX")
        f.List.SetItemChecked(i, True)
        Assert.Equal("FrmYECX", CStr(TestDb.Table("select 权限 from 系统_权限 where 用户ID=@id", "@id", id).Rows(0)(0)))
        f.Close()
        f = New FrmQXFP
        f.Show()
        SelectRow(f.dgvInfo, "用户名", "pdt_q")
        Assert.Equal({"FrmYECX"}, f.List.CheckedItems.Cast(Of String)().ToArray())
        f.btnAllYZ.PerformClick()
        Assert.Equal(f.List.Items.Count, TestDb.Table("select 权限 from 系统_权限 where 用户ID=@id", "@id", id).Rows.Count)
        f.btnClearYZ.PerformClick()
        Assert.Equal(0, TestDb.Table("select 权限 from 系统_权限 where 用户ID=@id", "@id", id).Rows.Count)
        f.Close()
    End Sub

    ''' <summary>FrmCZRZ: find by module and dates, copy, delete the selected row, clear the rest after a Yes.</summary>
    <Fact()> _
    Public Sub OperationLog()
        TestDb.Start()
        TestDb.Exec("delete from 系统_日志 where 模块 like 'pdt%'")
        TestDb.Exec("insert into 系统_日志 (日期, 用户, 模块, 内容) values (@d, 'admin', 'pdtA', 'pdt1')", "@d", Date.Today.AddHours(9))
        TestDb.Exec("insert into 系统_日志 (日期, 用户, 模块, 内容) values (@d, 'admin', 'pdtA', 'pdt2')", "@d", Date.Today.AddHours(10))
        TestDb.Exec("insert into 系统_日志 (日期, 用户, 模块, 内容) values (@d, 'admin', 'pdtA', 'pdt3')", "@d", Date.Today.AddDays(-10))
        TestDb.Exec("insert into 系统_日志 (日期, 用户, 模块, 内容) values (@d, 'admin', 'pdtB', 'pdt4')", "@d", Date.Today)
        Dim f As New FrmCZRZ
        f.Show()
        Dialogs.Clear()
        f.cboMK.SelectedItem = "pdtA"
        f.dtpBegin.Value = Date.Today.AddDays(-1)
        f.dtpEnd.Value = Date.Today
        f.btnFind.PerformClick()
        Dim shown = Function() f.dgvInfo.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("内容").Value)).ToArray()
        Assert.Equal({"pdt1", "pdt2"}, shown())
        f.btnCopy.PerformClick()
        Assert.Contains("pdt2", Clipboard.GetText())
        f.dgvInfo.ClearSelection()
        f.btnDel.PerformClick()
        Assert.Contains("请选择要删除的日志！", Dialogs.Messages)
        f.dgvInfo.Rows(0).Selected = True
        f.btnDel.PerformClick()
        Assert.Equal({"pdt2"}, shown())
        Dialogs.Answer = DialogResult.No
        f.btnClear.PerformClick()
        Assert.Equal({"pdt2"}, shown())
        Dialogs.Answer = DialogResult.Yes
        f.btnClear.PerformClick()
        Dialogs.Answer = DialogResult.None
        Assert.Empty(shown())
        Assert.Equal({"pdt3", "pdt4"}, TestDb.Table("select 内容 from 系统_日志 where 模块 like 'pdt%' order by 内容").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
        f.Close()
    End Sub

    ''' <summary>FrmSJZD: an empty name is refused; a category is added, then an entry in it.</summary>
    <Fact()> _
    Public Sub DataDictionary()
        TestDb.Start()
        TestDb.Exec("delete from 系统_字典 where 名称 like 'pdt%'")
        TestDb.Exec("delete from 系统_字典类别 where 名称 like 'pdt%'")
        Dim f As New FrmSJZD
        f.Show()
        Dialogs.Clear()
        f.添加ToolStripMenuItem.PerformClick()
        Assert.Contains("请输入类别名称！", Dialogs.Messages)
        f.txtZDMC.Text = "pdt类别"
        f.添加ToolStripMenuItem.PerformClick()
        Dim lb As Object = TestDb.Table("select ID from 系统_字典类别 where 名称='pdt类别'").Rows(0)(0)
        Assert.Equal("pdt类别", CStr(f.dgvLB.CurrentRow.Cells("名称").Value))
        f.txtZDMC.Text = "pdt条目"
        f.tsbAdd.PerformClick()
        Assert.Equal(CInt(lb), CInt(TestDb.Table("select 类别ID from 系统_字典 where 名称='pdt条目'").Rows(0)(0)))
        Assert.Equal("pdt条目", CStr(f.dgvInfo.Rows(0).Cells("名称").Value))
        f.Close()
    End Sub

    ''' <summary>FrmBakUp refuses a missing folder and backs the database up into a chosen one; FrmReg opens.</summary>
    <Fact()> _
    Public Sub BackupAndRegisterOpen()
        TestDb.Start()
        TestDb.Exec("insert into 系统_日志 (用户, 内容) values (N'admin', N'备份测试行')")
        Dim strDir As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "kgbak" & Guid.NewGuid().ToString("N"))
        Dialogs.Clear()
        Dim b As New FrmBakUp
        b.Show()
        b.txtPath.Text = strDir
        b.btnBakup.PerformClick()
        Assert.Contains("请选择存在的备份文件夹！", Dialogs.Messages)
        System.IO.Directory.CreateDirectory(strDir)
        b.btnBakup.PerformClick()
        Dim strFile As String = System.IO.Directory.GetFiles(strDir, "*.bak").Single()
        Assert.Contains(strFile, b.lblInfo.Text)
        Dim bytes As String = System.Text.Encoding.UTF8.GetString(System.IO.File.ReadAllBytes(strFile))
        Assert.Contains("备份测试行", bytes)
        System.IO.Directory.Delete(strDir, True)
        b.btnClose.PerformClick()
        Assert.True(b.IsDisposed)
        Dim r As New FrmReg
        r.Show()
        Assert.True(r.txtReg.Visible AndAlso r.btnReg.Visible)
        r.Close()
    End Sub
End Class
