Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Starts the stand-in site on a free loopback port with a new database and points SiteURL at it;
' the idle timeout is set as src/App.config sets it.
Public Class SiteFixture
    Implements IDisposable

    Private ReadOnly SiteProcess As Process
    Private ReadOnly DatabaseFile As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString & ".db")

    Public Sub New()
        Dim root As String = AppContext.BaseDirectory
        Do Until File.Exists(Path.Combine(root, "stubs", "site", "site.py"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim info As New ProcessStartInfo("python3", String.Join(" ", Path.Combine(root, "stubs", "site", "site.py"), port, DatabaseFile))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        SiteProcess = Process.Start(info)
        SiteProcess.StandardOutput.ReadLine()
        SiteURL = "http://127.0.0.1:" & port & "/"
        TimeOutSeconds = 900
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SiteProcess.Kill()
        SiteProcess.WaitForExit()
        File.Delete(DatabaseFile)
    End Sub
End Class

' Closes each message box that the code under test shows, as a user's OK would, and keeps its text;
' answers each input box with the next of Answers.
Public Class MessageBoxCloser
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Public ReadOnly Answers As New Queue(Of String)
    Private WithEvents Timer1 As New Timer With {.Interval = 50, .Enabled = True}

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList
            Dim input As TextBox = box.Controls.OfType(Of TextBox).SingleOrDefault
            If input Is Nothing Then
                Texts.Add(box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                box.Close()
            Else
                input.Text = Answers.Dequeue
                box.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer1.Dispose()
    End Sub
End Class
