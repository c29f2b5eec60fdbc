' Lists the items of the kind chosen in cboSZ_C; setting the index on load raises the change
' event, which fills the grid through LoadData.
Imports 幼儿园管理系统.PublicVariable

Public Class FrmSZSZ
    Dim dv As DataView
    Dim dt As DataTable
    Dim MDT As DataTable
    Dim strCurrent As String

    ''' <summary>
    ''' Runs when the kind in cboSZ_C changes. Sender and e are ignored.
    ''' </summary>
    Private Sub ReloadInfo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSZ_C.SelectedIndexChanged
        LoadData()
    End Sub

    Private Sub FrmSZSZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboSZ_C.SelectedIndex = 0   ' 引发 ReloadInfo，列出收入项目
    End Sub

    ''' <summary>
    ''' 列出 cboSZ_C 所选类别（收入或支出）的收支项目
    ''' </summary>
    Private Sub LoadData()
        ' The combo text travels as parameter @lb rather than being spliced into the SQL, and rows
        ' return ordered by ID.
        dt = New Database().GetTable("select ID, 名称, 备注 from 幼_收支项目 where 类别 = @lb order by ID", "@lb", cboSZ_C.Text)
        dv = New DataView(dt)
        dgvInfo.DataSource = dv
        ' Hiding ID must follow binding, since the grid builds its columns from dv.
        dgvInfo.Columns("ID").Visible = False
        ' Counts every row of dt.
        tslZT.Text = "共 " & dt.Rows.Count & " 项"
    End Sub

#Region "删除"
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
#End Region
End Class
