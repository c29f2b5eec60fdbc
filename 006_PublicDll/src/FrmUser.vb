' Maintains the user table through a grid and a detail panel. Loading fills the grid. Clicking a
' row or Edit copies that user's name, 拼音 and password into the text boxes, while Add clears them.
' The IsEdit and fID fields set by those handlers decide whether Save updates the row with that ID
' or inserts a new one. After each save the grid is reloaded.
Imports System.Windows.Forms
Public Class FrmUser
    ''' <summary>
    ''' The Load handler creates this, and every other handler uses it.
    ''' </summary>
    Dim dbo As Database
    Dim IsEdit As Boolean
    Dim dt As DataTable
    Dim fID As String

#Region "窗体事件"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click, tsbClose.Click
        Me.Close()
    End Sub

    Private Sub dgvInfo_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellClick
        ' Any cell click reuses the edit handler with Nothing for sender and e, so that handler
        ' must not read them.
        Call tsbEdit_Click(Nothing, Nothing)
    End Sub

    Private Sub FrmUser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dbo = New Database
        Call LoadUser()
    End Sub

    Private Sub tsbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAdd.Click
        IsEdit = False
        ' Clearing fID while IsEdit is False makes Save insert a new row rather than overwrite the
        ' user edited last.
        fID = ""
        txtID.Text = ""
        txtName.Text = ""
        txtPY.Text = ""
        txtPW.Text = ""
        txtPWRE.Text = ""
        txtName.Focus()
    End Sub

    Private Sub tsbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        If dgvInfo.CurrentRow Is Nothing Then Return
        fID = CStr(dgvInfo.CurrentRow.Cells("ID").Value)
        ' The stored password fills both password boxes, so saving without retyping it still
        ' passes the match check in Save.
        Dim r As DataRow = dbo.GetTable("select 用户名, 拼音, 密码 from 系统_用户 where ID=@id", "@id", fID).Rows(0)
        txtID.Text = fID
        txtName.Text = CStr(r("用户名"))
        txtPY.Text = r("拼音").ToString
        txtPW.Text = r("密码").ToString
        txtPWRE.Text = txtPW.Text
        IsEdit = True
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtName.Text.Trim = "" Then
            MessageBox.Show("用户名不能为空！", Me.Text)
            txtName.Focus()
            Return
        End If
        ' The passwords are compared untrimmed, although the name is trimmed before saving. Two
        ' empty boxes pass this check.
        If txtPW.Text <> txtPWRE.Text Then
            MessageBox.Show("两次输入的密码不一致！", Me.Text)
            txtPWRE.Focus()
            Return
        End If
        If IsEdit Then
            dbo.RunSql("update 系统_用户 set 用户名=@name, 拼音=@py, 密码=@pw where ID=@id", "@name", txtName.Text.Trim, "@py", txtPY.Text.Trim, "@pw", txtPW.Text, "@id", fID)
        Else
            dbo.RunSql("insert into 系统_用户 (用户名, 拼音, 密码) values (@name, @py, @pw)", "@name", txtName.Text.Trim, "@py", txtPY.Text.Trim, "@pw", txtPW.Text)
        End If
        MessageBox.Show("保存成功！", Me.Text)
        ' The grid is reloaded so a new row shows its database-assigned ID and renamed users show
        ' their new values.
        Call LoadUser()
    End Sub
#End Region

    Private Sub LoadUser()
        dt = dbo.GetTable("select ID, 用户名, 拼音 from 系统_用户 order by ID")
        dgvInfo.DataSource = dt
    End Sub

End Class
