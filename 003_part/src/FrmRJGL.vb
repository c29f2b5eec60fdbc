''' <summary>
''' Lists the diary entries whose category equals the shared strLB, and edits them through one set
''' of input fields. Load fills the author list and calls ShowList, which binds the grid to a
''' DataView of that category. Edit copies the current row into the fields and records its position
''' in RowIndex. Save then updates that row, or inserts a new one when RowIndex is -1.
''' </summary>
Public Class FrmRJGL
    Dim dv As DataView
    Dim dt As DataTable
    Dim dtLB As DataTable
    ''' <summary>
    ''' Shared, so every FrmRJGL instance sees one value.
    ''' </summary>
    Public Shared strLB As String = "校园日记"
    Dim strMSG As String
    Dim LBFLag As Boolean
    Dim RowIndex As Integer
#Region "格式化表格RJJLTable DataGridViewTextBoxColumn4"
    ''' <summary>
    ''' Double-clicking a cell acts like the Edit button.
    ''' </summary>
    Private Sub dgvInfo_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellDoubleClick
        ' Sender and e are Nothing here, so tsbEdit_Click must not read either.
        tsbEdit_Click(Nothing, Nothing)
    End Sub
#End Region

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Private Sub FrmRJGL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = strLB
        lblInfo.Text = strLB
        cboSXR.DataSource = New Database().GetTable("select 用户名 from 系统_用户 order by 用户名")
        cboSXR.DisplayMember = "用户名"
        cboSXR.Text = Database.strUser
        ' -1 means no entry is being edited, so a Save before any Edit inserts a new entry.
        RowIndex = -1
        ShowList()
    End Sub

    ''' <summary>
    ''' 列出本类（strLB）的日记
    ''' </summary>
    Private Sub ShowList()
        ' The second sort key puts entries on the same date newest ID first.
        dt = New Database().GetTable("select ID, 标题, 书写人, 日期, 内容 from 幼_日记 where 类别 = @lb order by 日期 desc, ID desc", "@lb", strLB)
        dv = dt.DefaultView
        dgvInfo.DataSource = dv
        ' ID and 内容 are hidden but stay in the view, because Edit reads 内容 and Save reads ID from
        ' it.
        dgvInfo.Columns("ID").Visible = False
        dgvInfo.Columns("内容").Visible = False
        tslZT.Text = "共 " & dt.Rows.Count & " 篇"
    End Sub

    ''' <summary>
    ''' 把当前行的日记放进编辑栏（标题、内容、书写人、日期）
    ''' </summary>
    Private Sub tsbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        If dgvInfo.CurrentRow Is Nothing Then Return
        ' The grid is bound to dv, so the grid row index is used directly as the index into dv.
        RowIndex = dgvInfo.CurrentRow.Index
        txtBT.Text = dv(RowIndex)("标题").ToString()
        txtZW.Text = dv(RowIndex)("内容").ToString()
        cboSXR.Text = dv(RowIndex)("书写人").ToString()
        ' A null date leaves the picker showing its previous value.
        If Not IsDBNull(dv(RowIndex)("日期")) Then dtpDate.Value = dv(RowIndex)("日期")
    End Sub

    ''' <summary>
    ''' 保存编辑栏：改过的日记更新，否则新增一篇本类日记
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click, tsbSave.Click
        If txtBT.Text.Trim = "" Then
            MessageBox.Show("标题不能为空！", Me.Text)
            txtBT.Focus()
            Return
        End If
        Dim db As New Database
        If RowIndex < 0 Then
            ' Only the title is trimmed. The date keeps just its day part, so a picker time of
            ' 14:30 is stored as 00:00 of that day.
            db.RunSql("insert into 幼_日记 (类别, 标题, 内容, 书写人, 日期) values (@lb, @bt, @nr, @sxr, @rq)", _
                      "@lb", strLB, "@bt", txtBT.Text.Trim, "@nr", txtZW.Text, "@sxr", cboSXR.Text, "@rq", dtpDate.Value.Date)
        Else
            db.RunSql("update 幼_日记 set 标题 = @bt, 内容 = @nr, 书写人 = @sxr, 日期 = @rq where ID = @id", _
                      "@bt", txtBT.Text.Trim, "@nr", txtZW.Text, "@sxr", cboSXR.Text, "@rq", dtpDate.Value.Date, "@id", dv(RowIndex)("ID"))
        End If
        ' RowIndex is reset before ShowList because the old index would point into the replaced
        ' view. The date and author fields are kept for the next entry.
        RowIndex = -1
        txtBT.Text = ""
        txtZW.Text = ""
        ShowList()
    End Sub

    ''' <summary>
    ''' 添加、取消：清空编辑栏（标题、内容、今天、当前用户），保存时新增一篇日记
    ''' </summary>
    Private Sub tsbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAdd.Click, btnCancel.Click
        RowIndex = -1
        txtBT.Text = ""
        txtZW.Text = ""
        dtpDate.Value = Date.Today
        cboSXR.Text = Database.strUser
    End Sub
End Class
