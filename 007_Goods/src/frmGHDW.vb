''' <summary>
''' Edits the 物资_供货单位 table through a grid and a set of text boxes. Load creates the Database, and
''' LoadInfo binds every row ordered by ID. Picking a row copies it into the boxes, and txtID then
''' decides whether btnSave updates that row or inserts a new one. Each save clears the boxes and
''' reloads the grid.
''' </summary>
Public Class FrmGHDW

#Region "變量定義"
    Dim DB As Database
    Dim DV As DataView
    Private flagLoad As Boolean
    Private DT As DataTable
    Private sqlTable As String

#End Region

#Region "窗體事件"

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click, tsbClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Header double-clicks land here too; e is dropped, so tsbEdit_Click must check the current
    ''' row itself.
    ''' </summary>
    Private Sub dgvInfo_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellDoubleClick
        tsbEdit_Click(Nothing, Nothing)
    End Sub

#End Region

#Region "數據處理"
    Private Sub FrmGHDW_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DB = New Database
        LoadInfo()
    End Sub

    Private Sub LoadInfo()
        ' Each call fetches the table again and replaces DV, so rows saved since the last load
        ' appear in the grid.
        DV = New DataView(DB.GetTable("select ID, 名称, 拼音, 备注 from 物资_供货单位 order by ID"))
        dgvInfo.DataSource = DV
    End Sub

    '把當前記錄放入編輯框
    Private Sub tsbEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        If dgvInfo.CurrentRow Is Nothing Then Return
        Dim drv As DataRowView = TryCast(dgvInfo.CurrentRow.DataBoundItem, DataRowView)
        If drv Is Nothing Then Return
        txtID.Text = drv("ID").ToString()
        txtName.Text = drv("名称").ToString()
        txtPY.Text = drv("拼音").ToString()
        ' A DBNull field gives an empty string through ToString, so a row with no 备注 leaves txtBZ
        ' blank.
        txtBZ.Text = drv("备注").ToString()
        txtName.Focus()
    End Sub

    '保存：編號為空時新增，否則修改
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtName.Text.Trim() = "" Then
            MessageBox.Show("名称不能为空！", Me.Text)
            txtName.Focus()
            Return
        End If
        ' txtID is filled only when a row is picked and is cleared after every save, so empty text
        ' means a new record is inserted.
        If txtID.Text = "" Then
            DB.RunSql("insert into 物资_供货单位 (名称, 拼音, 备注) values (@mc, @py, @bz)", "@mc", txtName.Text.Trim(), "@py", txtPY.Text.Trim(), "@bz", txtBZ.Text)
        Else
            DB.RunSql("update 物资_供货单位 set 名称 = @mc, 拼音 = @py, 备注 = @bz where ID = @id", "@mc", txtName.Text.Trim(), "@py", txtPY.Text.Trim(), "@bz", txtBZ.Text, "@id", CInt(txtID.Text))
        End If
        txtBZ.Text = ""
        txtID.Text = ""
        txtName.Text = ""
        txtPY.Text = ""
        LoadInfo()
    End Sub
#End Region

End Class
