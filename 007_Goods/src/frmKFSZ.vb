''' <summary>
''' Edits the warehouse table 物资_仓库, which has only a name and a pinyin column, through a grid and
''' text boxes. Load builds the Database and binds all rows ordered by ID. Editing copies the
''' current row into the boxes, and btnSave inserts or updates depending on whether txtID holds an
''' ID.
''' </summary>
Public Class FrmKFSZ


#Region "變量定義"
    Dim DB As Database
    Dim flagLoad As Boolean
    Dim DV As DataView
    Dim Title As String
    Dim DefaultStockID As String

#End Region

#Region "窗體事件"
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' 雙擊記錄化為修改模式
    ''' </summary>
    Private Sub dgvInfo_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellDoubleClick
        ' Header cells also raise this; btnEdit_Click gets Nothing for sender and e, so it must
        ' check the current row.
        btnEdit_Click(Nothing, Nothing)
    End Sub

#End Region

#Region "數據處理"
    Private Sub FrmKFSZ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DB = New Database
        LoadInfo()
    End Sub

    Private Sub LoadInfo()
        ' Building a new DataView on every call drops any sort or filter the user set on the
        ' previous view.
        DV = New DataView(DB.GetTable("select ID, 名称, 拼音 from 物资_仓库 order by ID"))
        dgvInfo.DataSource = DV
    End Sub

    '把當前記錄放入編輯框
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If dgvInfo.CurrentRow Is Nothing Then Return
        ' TryCast yields Nothing for a grid row not backed by a DataRowView, and the method then
        ' leaves the boxes unchanged.
        Dim drv As DataRowView = TryCast(dgvInfo.CurrentRow.DataBoundItem, DataRowView)
        If drv Is Nothing Then Return
        txtID.Text = drv("ID").ToString()
        txtName.Text = drv("名称").ToString()
        txtPY.Text = drv("拼音").ToString()
        txtName.Focus()
    End Sub

    '保存：編號為空時新增，否則修改
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtName.Text.Trim() = "" Then
            MessageBox.Show("名称不能为空！", Me.Text)
            txtName.Focus()
            Return
        End If
        ' An empty txtID means no row was picked since the last save, so the name and pinyin go
        ' into a new row.
        If txtID.Text = "" Then
            DB.RunSql("insert into 物资_仓库 (名称, 拼音) values (@mc, @py)", "@mc", txtName.Text.Trim(), "@py", txtPY.Text.Trim())
        Else
            ' CInt needs txtID to hold integer text; here it carries the ID copied from the grid.
            DB.RunSql("update 物资_仓库 set 名称 = @mc, 拼音 = @py where ID = @id", "@mc", txtName.Text.Trim(), "@py", txtPY.Text.Trim(), "@id", CInt(txtID.Text))
        End If
        txtID.Text = ""
        txtName.Text = ""
        txtPY.Text = ""
        LoadInfo()
    End Sub
#End Region

End Class
