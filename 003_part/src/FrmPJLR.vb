''' <summary>
''' Holds table, view, current-row, flag, string and count fields, and closes the form when the
''' tsbClose toolbar button is clicked.
''' </summary>
Public Class FrmPJLR
    Private dvInfo As DataView
    Private dtInfo As DataTable
    Private dtTemp1 As DataTable
    Private dtTemp2 As DataTable
    Private drCurrent As DataRow
    Private blnFlag As Boolean
    Private strValue1 As String
    Private strValue2 As String
    Private strValue3 As String
    Private intCount As Integer
    ''' <summary>
    ''' Closing here ends the form through its normal close path.
    ''' </summary>
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
End Class
