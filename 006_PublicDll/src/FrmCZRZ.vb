Imports System.Data.OleDb
Imports System.IO.Path
Public Class FrmCZRZ

    Private _db As Database
    Private _table As DataTable



    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each button shares its handler with the matching context menu item, so both routes behave
    ''' the same.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click, tsmClear.Click
        ' The menu routines get Nothing for sender and e, so they must not read either.
        Call Menu_clear(Nothing, Nothing)
    End Sub

    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click, tsmCopy.Click
        Call Menu_copy(Nothing, Nothing)
    End Sub

    Private Sub btnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDel.Click, tsmDel.Click
        Call Menu_del(Nothing, Nothing)
    End Sub

    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFind.Click, tsmFind.Click
        Call Menu_find(Nothing, Nothing)
    End Sub

End Class
