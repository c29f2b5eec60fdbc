Imports PriveRex.Business.Info
Imports PriveRex.Windows
Imports PriveRex.Common.Enums

Public Class FrmGNMK

#Region "变量声明"
    Private Cn As Database
    Private dvBind As DataView
    Public strYM As String
    Private tgMKCDId As String
    Private blnLoading As Boolean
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


    Private Sub chkJS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkJG.CheckedChanged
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

    Private Sub FrmGNMK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        blnLoading = True
        chkSP.Checked = My.Settings.ModuleSP
        chkJK.Checked = My.Settings.ModuleJK
        chkPJ.Checked = My.Settings.ModulePJ
        chkJG.Checked = My.Settings.ModuleJG
        chkWZGL.Checked = My.Settings.ModuleWZ
        chkKQHS.Checked = My.Settings.ModuleKQHS
        blnLoading = False
    End Sub

    ''' <summary>
    ''' 把各模块的开关存入程序设置；主窗体启动时只显示打开的模块
    ''' </summary>
    Private Sub RefreshModuleState()
        If blnLoading Then Return
        My.Settings.ModuleSP = chkSP.Checked
        My.Settings.ModuleJK = chkJK.Checked
        My.Settings.ModulePJ = chkPJ.Checked
        My.Settings.ModuleJG = chkJG.Checked
        My.Settings.ModuleWZ = chkWZGL.Checked
        My.Settings.ModuleKQHS = chkKQHS.Checked
        My.Settings.Save()
    End Sub

End Class
