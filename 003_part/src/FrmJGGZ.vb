Public Class FrmJGGZ

    Dim dvInfo As DataView
    Dim dtInfo As DataTable
    Dim dtList As DataTable
    Dim blnNew As Boolean
    Dim blnEdit As Boolean
    Dim strNew As String
    Dim strDel As String
    Dim strCodeHead As String
    Dim strCodeTail As String

    ''' <summary>
    ''' Runs once per application, before the first FrmJGGZ is created or any of its shared members
    ''' is used.
    ''' </summary>
    Shared Sub New()
        ZalbeRa.Startup()
    End Sub

    Private Sub CloseForm(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Close()
    End Sub

    Private Sub InputKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Enter exits early and e.Handled stays unset, so no key is suppressed here.
        If e.KeyChar = Chr(13) Then Exit Sub
    End Sub

    ''' <summary>
    ''' Every toolbar handler makes the same argument-free call, so the sender does not change what
    ''' runs.
    ''' </summary>
    Private Sub OnAction(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Ol011()
    End Sub

    Private Sub OnCancel(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Ol011()
    End Sub

    Private Sub OnCopy(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Ol011()
    End Sub

    Private Sub OnFind(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Ol011()

    End Sub

    Private Sub OnEdit(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Ol011()

    End Sub


End Class
