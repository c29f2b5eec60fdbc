''' <summary>
''' Edits the school's name, address, phone and notes.
''' </summary>
Public Class FrmSchool
    ''' <summary>
    ''' Holds the rows read by ShowInfo. btnSave_Click checks it to choose between insert and
    ''' update, so ShowInfo must run first, as Load does.
    ''' </summary>
    Dim dt As DataTable

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub FrmSchool_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowInfo()
    End Sub

    ''' <summary>
    ''' 读出学校信息（只有一行）放进各文本框
    ''' </summary>
    Private Sub ShowInfo()
        dt = New Database().GetTable("select ID, 名称, 地址, 电话, 备注 from 幼_学校 order by ID")
        ' With no school row yet, the text boxes are left unchanged; otherwise only the row with
        ' the lowest ID is shown.
        If dt.Rows.Count = 0 Then Return
        txtMC.Text = dt.Rows(0)("名称").ToString()
        txtDZ.Text = dt.Rows(0)("地址").ToString()
        txtDH.Text = dt.Rows(0)("电话").ToString()
        txtBZ.Text = dt.Rows(0)("备注").ToString()
    End Sub

    ''' <summary>
    ''' 只有一所学校：第一次保存时新增，以后更新这一行
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtMC.Text.Trim = "" Then
            MessageBox.Show("名称不能为空！", Me.Text)
            txtMC.Focus()
            Return
        End If
        Dim db As New Database
        ' An empty table means this is the first save, so a row is inserted. ShowInfo then reloads
        ' dt, so the next save updates that row instead of inserting another.
        If dt.Rows.Count = 0 Then
            db.RunSql("insert into 幼_学校 (名称, 地址, 电话, 备注) values (@mc, @dz, @dh, @bz)", _
                      "@mc", txtMC.Text.Trim, "@dz", txtDZ.Text, "@dh", txtDH.Text, "@bz", txtBZ.Text)
        Else
            ' Updates the row with the lowest ID, which is the one ShowInfo displayed.
            db.RunSql("update 幼_学校 set 名称 = @mc, 地址 = @dz, 电话 = @dh, 备注 = @bz where ID = @id", _
                      "@mc", txtMC.Text.Trim, "@dz", txtDZ.Text, "@dh", txtDH.Text, "@bz", txtBZ.Text, "@id", dt.Rows(0)("ID"))
        End If
        ShowInfo()
        MessageBox.Show("保存成功！", Me.Text)
    End Sub
End Class
