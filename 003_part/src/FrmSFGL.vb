' Closes the form from a button, a toolbar quit and three menu items, hides the item panel on
' cancel, and switches off an info timer at its first tick. A shared constructor runs a startup
' call before the class is first used. The fields hold tables, a view, a row, text, numbers, a
' date and a flag for the rest of this partial class.
Imports System.Data.SqlClient
 Imports com.zalbera.WinFrame.Encrypt
Partial Public Class FrmSFGL

    ''' <summary>
    ''' Shared, so every instance of the form reads and writes this same value.
    ''' </summary>
    Public Shared strLSH As String
    Private dvView As System.Data.DataView
    Private dtTable1 As System.Data.DataTable
    Private dtTable2 As System.Data.DataTable
    Private dtTable3 As System.Data.DataTable
    Private dtTable4 As System.Data.DataTable
    Private dtTable5 As System.Data.DataTable
    Private dtTable6 As System.Data.DataTable
    Private dtTable7 As System.Data.DataTable
    Private strText1 As String
    Private strText2 As String
    Private strText3 As String
    Private strText4 As String
    Private strText5 As String
    Private strText6 As String
    Private strText7 As String
    Private intValue1 As Integer
    Private intValue2 As Integer
    Private strText8 As String
    Private strText9 As String
    Private strText10 As String
    Private strText11 As String
    Private strText12 As String
    Private strText13 As String
    Private strText14 As String
    Private strText15 As String
    Private strText16 As String
    Private blnFlag As Boolean
    Private strText17 As String
    Private strText18 As String
    Private dtmDate As Date
    Private drRow As System.Data.DataRow
    Private strText19 As String
    Private strText20 As String

    Shared Sub New()
        ZalbeRa.Startup()
    End Sub

    Private Sub StopInfoTimer(ByVal sender As Object, ByVal e As System.EventArgs) Handles timeInfo.Tick

        ' Turning the timer off at its first tick makes it fire once each time it is enabled.
        timeInfo.Enabled = False
    End Sub


    Private Sub CloseForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click, tsbQuit_sf.Click
        Me.Close()
    End Sub

    Private Sub IdleHandler1(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HideItemPanel(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbCancel.Click
        ' Hiding keeps the panel's controls and their values for when it is shown again.
        pnlXM.Visible = False

    End Sub

    Private Sub IdleHandler2(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Three menu items close the form just as the button and toolbar quit do.
    ''' </summary>
    Private Sub CloseFormToo(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmClose.Click, tsmClose_qf.Click, tsmClose_jl.Click
        Me.Close()
    End Sub
End Class
