' Form that closes on btnClose; its shared strLY string starts as "借贷" and needs no instance to
' read.
Imports 幼儿园管理系统.PublicVariable

Public Class FrmSZCX
    Dim dt As DataTable
    Public Shared strLY As String = "借贷"

#Region "关闭"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
#End Region

End Class
