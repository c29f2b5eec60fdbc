Partial Public Class FrmWZML
    Private Database As Database
    Private bs As DataView
    Private dtLB_CH As DataTable
    Private dtDW As DataTable
    Private dtClipboard As DataTable
    Private bIsView As Boolean
    Private Mh As String
    Private StateMh As String
    Private StateID As String

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Toolbar buttons reuse the context menu handlers, passing Nothing for sender and e, so those
    ''' handlers must not read either argument.
    ''' </summary>
    Private Sub tsbPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPaste.Click
        Call tsmZT_Click(Nothing, Nothing)
    End Sub
    Private Sub tsbCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCopy.Click
        Call tsmCopy_Click(Nothing, Nothing)
    End Sub
    Private Sub tsbDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDel.Click
        Call tsmDel_Click(Nothing, Nothing)
    End Sub
    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click
        Call tsmSave_Click(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' This fires on every key, not only Enter, so each keystroke reruns the search.
    ''' </summary>
    Private Sub tstName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tstName.KeyDown
        Call tsbFind_Click(Nothing, Nothing)
    End Sub
End Class
