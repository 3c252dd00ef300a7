' Starts the site with the README's start command on a free port, and stops it and all it started afterwards.
Public Class SiteFixture
    Implements IDisposable

    Public ReadOnly BaseUrl As String
    Public ReadOnly Client As New HttpClient()
    Private ReadOnly site As Process

    Public Sub New()
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the test output directory to the first directory that holds start.sh.
        Do Until IO.File.Exists(IO.Path.Combine(root, "start.sh"))
            root = IO.Path.GetDirectoryName(root.TrimEnd("/"c))
        Loop
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        ' setsid makes the shell lead a new process group, so Dispose can signal everything it
        ' spawned.
        Dim start As New ProcessStartInfo("setsid", "bash start.sh") With {.WorkingDirectory = root, .UseShellExecute = False}
        start.EnvironmentVariables("PORT") = port.ToString()
        site = Process.Start(start)
        BaseUrl = "http://127.0.0.1:" & port & "/Pharmacy/PaymentMode.aspx"
        Dim deadline As Date = Date.Now.AddMinutes(3)
        ' Polls once a second for up to three minutes; refused connections arrive as
        ' AggregateException from .Result and are ignored.
        Do
            Try
                If Client.GetAsync(BaseUrl).Result.StatusCode = HttpStatusCode.OK Then Exit Do
            Catch ex As AggregateException
            End Try
            If site.HasExited OrElse Date.Now > deadline Then Throw New InvalidOperationException("the site did not start")
            Threading.Thread.Sleep(1000)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The negative id after -- sends SIGTERM to the whole process group, not just the shell.
        Process.Start("kill", "-TERM -- -" & site.Id).WaitForExit()
        site.WaitForExit(10000)
    End Sub
End Class
