Public Class FinanceViewsTests

    ''' <summary>
    ''' Each finance screen opens as FrmMain opens it (New, Show) with its controls on it, and its close button closes it.
    ''' </summary>
    <Fact()> _
    Public Sub FinanceScreensOpenAndClose()
        TestDb.Start()
        Dim forms As Form() = {New FrmBQCX, New FrmBQYS, New FrmFYSZ, New FrmGZBZ, New FrmGZCX, New FrmJDDJ,
                               New FrmJFMX, New FrmJSRYJ, New FrmQFJL, New FrmQTSZ, New FrmSFCX, New FrmSFXM,
                               New FrmSFXMCX, New FrmSKTJ, New FrmSZCX, New FrmWJFCX, New FrmXMCX}
        For Each f As Form In forms
            f.Show()
            Assert.True(f.Controls.Count > 0, f.Name)
            Dim btn As Control() = f.Controls.Find("btnClose", True)
            If btn.Length > 0 Then CType(btn(0), Button).PerformClick() Else CType(f.Controls("Tools"), ToolStrip).Items("tsbClose").PerformClick()
            Assert.True(f.IsDisposed, f.Name)
        Next
    End Sub
End Class
