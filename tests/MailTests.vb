''' <summary>
''' Each test listens on 127.0.0.1:2525, where App.config points the mail settings, and keeps each
''' message's DATA as it arrives.
''' </summary>
Public Class MailTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test binds its own listener, and Dispose
    ''' releases it.
    ''' </summary>
    ReadOnly listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 2525)
    ''' <summary>
    ''' Concurrent because the server thread enqueues while the test thread reads.
    ''' </summary>
    ReadOnly received As New Concurrent.ConcurrentQueue(Of String)

    Public Sub New()
        listener.Start()
        ' A background thread, so an accept still blocked at the end does not keep the test
        ' process alive.
        Dim server As New Thread(AddressOf Serve) With {.IsBackground = True}
        server.Start()
    End Sub

    ''' <summary>
    ''' Acts as a minimal SMTP server: 220 on connect, 354 for DATA, 250 for every other line and
    ''' for each finished message, and 221 at QUIT. Clients are served one at a time. The outer loop
    ''' ends only when Stop makes the blocked accept throw a SocketException.
    ''' </summary>
    Sub Serve()
        Try
            Do
                Using client = listener.AcceptTcpClient(), reader As New StreamReader(client.GetStream()), writer As New StreamWriter(client.GetStream()) With {.AutoFlush = True, .NewLine = vbCrLf}
                    writer.WriteLine("220 localhost")
                    Dim line = reader.ReadLine()
                    ' A closed connection, where ReadLine returns Nothing, ends the session just
                    ' as QUIT does.
                    Do Until line Is Nothing OrElse line.StartsWith("QUIT")
                        If line.StartsWith("DATA") Then
                            writer.WriteLine("354 end with .")
                            Dim data As New Text.StringBuilder()
                            line = reader.ReadLine()
                            Do Until line = "."
                                data.AppendLine(line)
                                line = reader.ReadLine()
                            Loop
                            ' The lone dot that ends the message is not stored.
                            received.Enqueue(data.ToString())
                        End If
                        writer.WriteLine("250 ok")
                        line = reader.ReadLine()
                    Loop
                    writer.WriteLine("221 bye")
                End Using
            Loop
        Catch stopped As Net.Sockets.SocketException
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
    End Sub

    <Fact>
    Public Sub EmailSendsTheScreenShotToTheConfiguredAddress()
        Dim form = Open("Loop@127.0.0.1")
        form.Button4.PerformClick()
        form.Close()
        ' The message must already be queued when the click returns, so the test expects the send
        ' to finish before the click returns.
        Dim mail = Assert.Single(received)
        Assert.Contains("To: " & Global.WindowsApplication1.My.MySettings.Default.stremail, mail)
        Assert.Matches("(?i)content-type: image/png; name=ScreenShot.png", mail)
        Assert.Contains("iVBORw0KGgo", mail)
    End Sub

    <Theory>
    <InlineData("Enabled", 1)>
    <InlineData("Disabled", 0)>
    Public Sub TheAlertMailsOnlyWhenEnabled(status As String, mails As Integer)
        Dim form = Open("Loop@127.0.0.1")
        ' The settings object is shared across tests, so Finally puts the status back to Disabled.
        Global.WindowsApplication1.My.MySettings.Default("strstatus") = status
        Try
            form.Button6.PerformClick()
            Assert.Equal(mails, received.Count)
        Finally
            Global.WindowsApplication1.My.MySettings.Default("strstatus") = "Disabled"
            form.Close()
        End Try
    End Sub
End Class
