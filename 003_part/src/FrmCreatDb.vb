' Builds the application's database on a SQL Server from an embedded script. On load, the form
' fills the connection fields from saved settings and binds a step/result table to the grid. The
' start button creates the database through master, then reconnects to it and runs each script
' batch in order, logging every outcome and stopping at the first failure.
Imports PublicDll.DataControl
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Text.RegularExpressions

Public Class FrmCreatDb
	Dim dt As DataTable
	Dim myDB As Database
    Dim StrDBID As String
    Dim StrDBVer As String

    ''' <summary>
    ''' Closing this form is the only action this handler takes.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub FrmCreatDb_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtServer.Text = My.Settings.Server
        txtID.Text = My.Settings.UserID
        txtPwd.Text = My.Settings.Password
        ' Only the text before the first comma is shown, so "host,1433" gives "host".
        txtIP.Text = My.Settings.Server.Split(","c)(0)
        cboLX.SelectedIndex = 0
        dt = New DataTable
        dt.Columns.Add("步骤")
        dt.Columns.Add("结果")
        dgvInfo.DataSource = dt
    End Sub

    ''' <summary>
    ''' 程序附带的建库脚本，以单独一行的 GO 分段
    ''' </summary>
    Public Shared Function SchemaBatches() As String()
        Using s As IO.Stream = GetType(FrmCreatDb).Assembly.GetManifestResourceStream("Schema.sql")
            Using r As New IO.StreamReader(s)
                ' The split happens on lines holding only GO, in any case, and blank pieces are
                ' dropped, so a trailing GO adds no empty batch.
                Return Regex.Split(r.ReadToEnd(), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase).Where(Function(b) b.Trim <> "").ToArray()
            End Using
        End Using
    End Function

    Private Sub btnBegin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBegin.Click
        Dim batches() As String = SchemaBatches()
        ' The shared sConn points at master first because the target database does not exist yet.
        Database.sConn = Database.MakeConn(txtServer.Text.Trim, "master", txtID.Text.Trim, txtPwd.Text)
        Try
            Call New Database().RunSql("CREATE DATABASE [" & My.Settings.DataBase & "]")
        Catch ex As Exception
            MessageBox.Show("创建数据库失败：" & ex.Message, Me.Text)
            Return
        End Try
        Database.sConn = Database.MakeConn(txtServer.Text.Trim, My.Settings.DataBase, txtID.Text.Trim, txtPwd.Text)
        myDB = New Database
        ProgressBar1.Maximum = batches.Length
        ProgressBar1.Value = 0
        dt.Clear()
        For Each strSql As String In batches
            Dim m As Match = Regex.Match(strSql, "(CREATE TABLE|INSERT INTO)\s+(\S+)", RegexOptions.IgnoreCase)
            ' A batch such as "CREATE TABLE dbo.Users (...)" is labelled "CREATE TABLE dbo.Users";
            ' otherwise the whole trimmed batch is the label.
            Dim strStep As String = If(m.Success, m.Groups(1).Value & " " & m.Groups(2).Value, strSql.Trim)
            Try
                myDB.RunSql(strSql)
                dt.Rows.Add(strStep, "成功")
            Catch ex As Exception
                dt.Rows.Add(strStep, ex.Message)
                MessageBox.Show("创建数据库失败：" & ex.Message, Me.Text)
                Return
            End Try
            ProgressBar1.Value += 1
            ' This lets the grid and progress bar repaint during the loop.
            Application.DoEvents()
        Next
        MessageBox.Show("数据库创建完成！", Me.Text)
    End Sub
End Class
