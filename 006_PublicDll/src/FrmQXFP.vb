''' <summary>
''' Assigns permissions to users: the checklist List holds every name from 系统_权限项, the grid holds
''' users, and selecting a user ticks the permissions stored for that user in 系统_权限. Each tick
''' change is written straight to the database in List_ItemCheck. blnBind is set around every bulk
''' update, rebinding the grid or restoring ticks, so those programmatic changes neither reload nor
''' get saved. The select-all and clear buttons run with blnBind False, so each item they change is
''' saved for the current user.
''' </summary>
Public Class FrmQXFP
    Private MyDB As Database
    Private MyDv As DataView
    Private MyDt As DataTable
    Private intRow As Integer
    Private strRYH As String
    Private strRYXM As String
    ''' <summary>
    ''' Shared: one value seen by every instance.
    ''' </summary>
    Public Shared strQXMC As String '用于在run中判断是系统权限值还是用户自定义权限值

    Private blnBind As Boolean '为真时勾选的变化不存库

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closes only this form; the application keeps running.
        Me.Close()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call BindQXFP()
    End Sub

    Private Sub BindQXFP()
        MyDB = New Database
        ' Binding the grid raises SelectionChanged; with the flag set, ShowQX is skipped during
        ' the bind and called once at the end instead.
        blnBind = True
        List.Items.Clear()
        For Each r As DataRow In MyDB.GetTable("select 名称 from 系统_权限项 order by ID").Rows
            List.Items.Add(CStr(r("名称")))
        Next
        MyDt = MyDB.GetTable("select ID, 用户名 from 系统_用户 order by ID")
        MyDv = MyDt.DefaultView
        dgvInfo.DataSource = MyDv
        dgvInfo.Columns("ID").Visible = False
        blnBind = False
        Call ShowQX()
    End Sub

    '勾选所选用户拥有的权限
    Private Sub ShowQX()
        If dgvInfo.CurrentRow Is Nothing Then Return
        intRow = dgvInfo.CurrentRow.Index
        ' strRYH holds the selected user's ID as text; List_ItemCheck writes every change under
        ' this ID.
        strRYH = CStr(MyDv(intRow)("ID"))
        strRYXM = CStr(MyDv(intRow)("用户名"))
        Dim lst As New List(Of String)
        For Each r As DataRow In MyDB.GetTable("select 权限 from 系统_权限 where 用户ID=@id", "@id", strRYH).Rows
            lst.Add(CStr(r("权限")))
        Next
        ' SetItemChecked raises ItemCheck, and without the flag each restored tick would be
        ' deleted and reinserted.
        blnBind = True
        For i As Integer = 0 To List.Items.Count - 1
            ' Matching is by exact string: if the user has only "A" and the items are "A" and "B",
            ' A is ticked and B cleared.
            List.SetItemChecked(i, lst.Contains(CStr(List.Items(i))))
        Next
        blnBind = False
        GroupBox2.Text = strRYXM & " 的权限"
    End Sub

    Private Sub dgvInfo_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvInfo.SelectionChanged
        If Not blnBind Then Call ShowQX()
    End Sub

    Private Sub List_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles List.ItemCheck
        ' strRYH is Nothing until a user has been shown, so ticks made before that are not stored.
        If blnBind OrElse strRYH Is Nothing Then Return
        Dim strQX As String = CStr(List.Items(e.Index))
        ' ItemCheck fires before the state changes, so e.NewValue gives the new state; deleting
        ' first and inserting only when checked keeps at most one row per user and permission, and
        ' unticking leaves none.
        MyDB.RunSql("delete from 系统_权限 where 用户ID=@id and 权限=@qx", "@id", strRYH, "@qx", strQX)
        If e.NewValue = CheckState.Checked Then
            MyDB.RunSql("insert into 系统_权限 (用户ID, 权限) values (@id, @qx)", "@id", strRYH, "@qx", strQX)
        End If
    End Sub

    Private Sub btnAllYZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllYZ.Click
        For i As Integer = 0 To List.Items.Count - 1
            ' Each change raises ItemCheck with blnBind False, so it is saved for the selected
            ' user.
            List.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub btnClearYZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearYZ.Click
        For i As Integer = 0 To List.Items.Count - 1
            List.SetItemChecked(i, False)
        Next
    End Sub
End Class
