''' <summary>
''' Form for changing one's own password, with a new password and its confirmation.
''' </summary>
Public Class FrmXGMM

    Dim dbo As Database

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A new Database is created on each click, because this form has no Load handler to create
    ''' one.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        dbo = New Database
        ' The old password is checked by counting rows that match both the current user ID and the
        ' typed text. A count of 0 stops the save before the new password is validated.
        If CInt(dbo.GetValue("select count(*) from 系统_用户 where ID=@id and 密码=@pw", "@id", Database.strUserID, "@pw", txtYMM.Text)) = 0 Then
            MessageBox.Show("原密码错误！", Me.Text)
            txtYMM.Focus()
            Return
        End If
        If txtNewPW.Text = "" Then
            MessageBox.Show("新密码不能为空！", Me.Text)
            txtNewPW.Focus()
            Return
        End If
        If txtNewPW.Text <> txtPWRE.Text Then
            MessageBox.Show("两次输入的新密码不一致！", Me.Text)
            txtPWRE.Focus()
            Return
        End If
        ' Only the password column of the current user's row changes.
        dbo.RunSql("update 系统_用户 set 密码=@pw where ID=@id", "@pw", txtNewPW.Text, "@id", Database.strUserID)
        MessageBox.Show("密码修改成功！", Me.Text)
        Me.Close()
    End Sub

End Class
