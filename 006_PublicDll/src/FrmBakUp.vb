''' <summary>
''' Form for backing up the database to a folder picked in FolderBrowserDialog1.
''' </summary>
Public Class FrmBakUp

    Private _db As Database
    Private _table As DataTable


    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then txtPath.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ''' <summary>
    ''' 把当前数据库备份到所选文件夹，文件名为 库名_日期.bak
    ''' </summary>
    Private Sub btnBakup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBakup.Click
        ' The trimmed path is used both here and when the file name is built. A blank or
        ' non-existent folder is rejected before any database work starts.
        If txtPath.Text.Trim = "" OrElse Not System.IO.Directory.Exists(txtPath.Text.Trim) Then
            MessageBox.Show("请选择存在的备份文件夹！", Me.Text)
            Return
        End If
        ' The database name is read from the Initial Catalog of the shared connection string, so
        ' the backup covers whatever database Database.sConn points to.
        Dim strDb As String = New System.Data.SqlClient.SqlConnectionStringBuilder(Database.sConn).InitialCatalog
        ' Only the day goes into the name, so a second backup on the same day reuses the same file
        ' name.
        Dim strFile As String = System.IO.Path.Combine(txtPath.Text.Trim, strDb & "_" & Date.Now.ToString("yyyyMMdd") & ".bak")
        _db = New Database
        Try
            ' SQL Server itself writes the file, so the folder must be reachable from the server
            ' machine, not only from this client.
            _db.RunSql("BACKUP DATABASE @db TO DISK = @path", "@db", strDb, "@path", strFile)
        Catch ex As Exception
            MessageBox.Show("备份失败：" & ex.Message, Me.Text)
            ' Returning here leaves lblInfo unchanged, so the label only ever shows a successful
            ' backup.
            Return
        End Try
        lblInfo.Text = "备份文件：" & strFile
        MessageBox.Show("备份成功！备份文件：" & strFile, Me.Text)
    End Sub
End Class
