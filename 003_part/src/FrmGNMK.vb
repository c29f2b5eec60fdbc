Imports PriveRex.Business.Info
Imports PriveRex.Windows
Imports PriveRex.Common.Enums

Public Class FrmGNMK

#Region "变量声明"
    Private Cn As Database
    Private dvBind As DataView
    Public strYM As String
    Private tgMKCDId As String
#End Region

    Private Sub chkSP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSP.CheckedChanged
        RefreshModuleState()
    End Sub

    Private Sub chkJK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkJK.CheckedChanged
        RefreshModuleState()
    End Sub

    Private Sub chkPJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPJ.CheckedChanged
        RefreshModuleState()
    End Sub


    Private Sub chkJS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RefreshModuleState()
    End Sub

    Private Sub chkWZGL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWZGL.CheckedChanged
        RefreshModuleState()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Application.Restart()


    End Sub


    Private Sub chkKQHS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKQHS.CheckedChanged
        RefreshModuleState()
    End Sub

    Shared Sub New()
        PriveRexSoft.Startup()
    End Sub

End Class
