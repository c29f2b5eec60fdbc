''' <summary>
''' Form whose fields hold a data view, three data tables, a current row, a flag, three strings and
''' a number; clicking tsbClose closes it.
''' </summary>
Public Class FrmPJCX
    Private m_View As DataView
    Private m_Table1 As DataTable
    Private m_Table2 As DataTable
    Private m_Table3 As DataTable
    Private m_CurrentRow As DataRow

    Private m_Flag As Boolean

    Private m_Text1 As String
    Private m_Text2 As String
    Private m_Text3 As String
    Private m_Number As Integer

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
End Class
