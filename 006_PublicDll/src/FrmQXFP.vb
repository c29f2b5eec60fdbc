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

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Closes only this form; the application keeps running.
        Me.Close()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call BindQXFP()
    End Sub
End Class
