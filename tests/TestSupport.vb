Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

''' <summary>
''' Starts the SQL Server stand-in once for the test run on a free loopback port (or uses the one
''' that KGTEST_SERVER names) and makes a fresh database through the program's FrmCreatDb.
''' </summary>
Public Class TestDb
    Private Shared started As Boolean

    Public Shared Sub Start()
        Dialogs.Watch()
        If started Then Return
        started = True
        Dim strServer As String = Environment.GetEnvironmentVariable("KGTEST_SERVER")
        If String.IsNullOrEmpty(strServer) Then
            Dim l As New TcpListener(IPAddress.Loopback, 0)
            l.Start()
            Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
            l.Stop()
            Dim exe As String = Path.Combine(Path.GetDirectoryName(GetType(TestDb).Assembly.Location), "SqlServer.exe")
            Dim dir As String = Path.Combine(Path.GetTempPath(), "kgtest" & port)
            Dim psi As New ProcessStartInfo("mono", """" & exe & """ " & port & " """ & dir & """")
            psi.UseShellExecute = False
            psi.RedirectStandardOutput = True
            psi.RedirectStandardError = True
            Dim server As Process = Process.Start(psi)
            server.BeginErrorReadLine()
            Dim stopServer As EventHandler = Sub() If Not server.HasExited Then server.Kill()
            AddHandler AppDomain.CurrentDomain.ProcessExit, stopServer
            AddHandler AppDomain.CurrentDomain.DomainUnload, stopServer
            server.StandardOutput.ReadLine()
            strServer = "127.0.0.1," & port
        End If
        ' The program's own way to a fresh database: its settings, then FrmCreatDb.
        幼儿园管理系统.My.MySettings.Default.Server = strServer
        Dim f As New FrmCreatDb
        f.Show()
        f.btnBegin.PerformClick()
        f.Close()
        Program.LoadConn()
    End Sub

    Public Shared Sub Exec(ByVal strSql As String, ByVal ParamArray args() As Object)
        Call New Database().RunSql(strSql, args)
    End Sub

    Public Shared Function Table(ByVal strSql As String, ByVal ParamArray args() As Object) As DataTable
        Return New Database().GetTable(strSql, args)
    End Function
End Class

''' <summary>
''' Closes every message box that the code under test shows, keeping its text in Messages.
''' </summary>
Public Class Dialogs
    Public Shared ReadOnly Messages As New List(Of String)
    ''' <summary>Called on each tick for every other open form (e.g. to close a modal one).</summary>
    Public Shared OnForm As Action(Of Form)
    ''' <summary>The button that closes each message box (Cancel when None).</summary>
    Public Shared Answer As DialogResult = DialogResult.None
    <ThreadStatic()> Private Shared timer As Timer

    Public Shared Sub Clear()
        Messages.Clear()
    End Sub

    Public Shared Sub Watch()
        If timer IsNot Nothing Then Return
        timer = New Timer()
        timer.Interval = 50
        AddHandler timer.Tick, AddressOf Tick
        timer.Start()
    End Sub

    Private Shared Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim fld As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(If(fld Is Nothing, f.Text, CStr(fld.GetValue(f))))
                If Answer = DialogResult.None Then f.Close() Else f.DialogResult = Answer
            ElseIf OnForm IsNot Nothing Then
                OnForm(f)
            End If
        Next
    End Sub
End Class
