Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports Crypto_Coin_Wealth_Builder_Program

'WinForms under Mono wants one thread at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Serves one text as Update.txt on 127.0.0.1, and points My.Settings.UpdateServer at it.
Friend NotInheritable Class UpdateServer
    Implements IDisposable

    Private ReadOnly listener As New HttpListener()

    Public Sub New(latestVersion As String)
        Dim address As String = FreeAddress()
        listener.Prefixes.Add(address)
        listener.Start()
        Dim serving As New Thread(
            Sub()
                Try
                    While True
                        Dim context As HttpListenerContext = listener.GetContext()
                        Dim body As Byte() = Text.Encoding.ASCII.GetBytes(If(context.Request.Url.AbsolutePath = "/Update.txt", latestVersion, ""))
                        context.Response.StatusCode = If(body.Length > 0, 200, 404)
                        context.Response.OutputStream.Write(body, 0, body.Length)
                        context.Response.Close()
                    End While
                Catch ex As HttpListenerException
                Catch ex As ObjectDisposedException
                End Try
            End Sub)
        serving.IsBackground = True
        serving.Start()
        PointUpdateServerAt(address)
    End Sub

    'An address on 127.0.0.1 with a port that nothing listens on now.
    Public Shared Function FreeAddress() As String
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Return "http://127.0.0.1:" & port & "/"
    End Function

    Public Shared Sub PointUpdateServerAt(address As String)
        Crypto_Coin_Wealth_Builder_Program.My.MySettings.Default("UpdateServer") = address
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub
End Class

'Closes each "Blockchain Message" box as it opens, and keeps its text.
Friend NotInheritable Class MessageBoxCloser
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private WithEvents ticker As New System.Windows.Forms.Timer() With {.Interval = 100}

    Public Sub New()
        ticker.Start()
    End Sub

    Private Sub ticker_Tick(sender As Object, e As EventArgs) Handles ticker.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Text = "Blockchain Message").ToList()
            Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            box.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
    End Sub
End Class

'Puts a script of the given name first on PATH that records the arguments of each run, and gives them back.
Friend NotInheritable Class RecordingProgram
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly searchPath As String = Environment.GetEnvironmentVariable("PATH")

    Public Sub New(name As String)
        Directory.CreateDirectory(folder)
        Dim script As String = Path.Combine(folder, name)
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "cd '" & folder & "' && echo ""$@"" > run && mv run ran" & vbLf)
        Diagnostics.Process.Start("chmod", "+x """ & script & """").WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & ":" & searchPath)
    End Sub

    'Waits up to ten seconds for the next run, and gives its arguments.
    Public Function NextRun() As String
        Dim ran As String = Path.Combine(folder, "ran")
        Dim waited As Stopwatch = Stopwatch.StartNew()
        While Not File.Exists(ran) AndAlso waited.Elapsed.TotalSeconds < 10
            Thread.Sleep(50)
        End While
        Dim arguments As String = File.ReadAllText(ran).TrimEnd(ControlChars.Lf)
        File.Delete(ran)
        Return arguments
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("PATH", searchPath)
        Directory.Delete(folder, True)
    End Sub
End Class

Friend Module Program

    'Opens Form1 as the program does, its panes on stubs/mono-webkit; its update check finds the latest version.
    Public Function OpenForm1() As Form1
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        Using server As New UpdateServer("1.0.0.0"), closer As New MessageBoxCloser()
            Dim form As New Form1()
            form.Show()
            Return form
        End Using
    End Function

    Public Function Panes(form As Form1) As WebBrowser()
        Return {form.WebBrowser1, form.WebBrowser2, form.WebBrowser3, form.WebBrowser4, form.WebBrowser5, form.WebBrowser6}
    End Function

    'Clicks the item, having first sent each pane it names elsewhere, then checks those panes. The addresses
    'are for panes 1, 2, 3... in turn; Nothing stands for a pane that the item leaves alone.
    Public Sub AssertSends(form As Form1, item As ToolStripMenuItem, ParamArray addresses() As String)
        For i As Integer = 0 To addresses.Length - 1
            If addresses(i) IsNot Nothing Then Panes(form)(i).Navigate("http://elsewhere.invalid/")
        Next
        item.PerformClick()
        For i As Integer = 0 To addresses.Length - 1
            If addresses(i) IsNot Nothing Then Assert.Equal(New Uri(addresses(i)).AbsoluteUri, Panes(form)(i).Url.AbsoluteUri)
        Next
    End Sub
End Module
