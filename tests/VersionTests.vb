Imports System.Net
Imports System.Net.Sockets

Public Class VersionTests
    ''' <summary>
    ''' Runs the version check with the web proxy pointed at this machine, where a small server
    ''' hands out the given Versioncheckfile.txt, or refuses the connection when there is none;
    ''' gives back what the check said.
    ''' </summary>
    Private Shared Function CheckWithPublished(ByVal Main As HotSpotForm, ByVal Published As String) As List(Of String)
        Dim Server As New TcpListener(IPAddress.Loopback, 0)
        Server.Start()
        If Published Is Nothing Then
            Server.Stop()
        Else
            Threading.Tasks.Task.Run(Sub()
                                         Using Client = Server.AcceptTcpClient(), Stream = Client.GetStream()
                                             Dim Reader As New IO.StreamReader(Stream)
                                             While Reader.ReadLine() <> ""
                                             End While
                                             Dim Reply = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Length: " & Published.Length & vbCrLf & vbCrLf & Published)
                                             Stream.Write(Reply, 0, Reply.Length)
                                         End Using
                                     End Sub)
        End If
        Dim Proxy = WebRequest.DefaultWebProxy
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & CType(Server.LocalEndpoint, IPEndPoint).Port)
        Try
            Return Ui.Dismissing(Sub() Main.CheckForNewVersionToolStripMenuItem.PerformClick())
        Finally
            WebRequest.DefaultWebProxy = Proxy
            Server.Stop()
        End Try
    End Function

    <Fact>
    Public Sub VersionCheckTellsANewerPublishedVersionFromAnOlderOne()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-version", Ui.NewFolder())
                   Dim Newer = CheckWithPublished(Main, "99.0.0")
                   Assert.Equal({"Newer version found! Version 99.0.0 is released." & vbCrLf & "Would you like to open download site?"}, Newer)
                   Assert.Equal("99.0.0", Main.GetFileContents(IO.Path.Combine(Application.StartupPath, "Versioncheckfile.txt")))
                   Assert.StartsWith("Newer version found! Version 10.0 ", CheckWithPublished(Main, "10.0").Single())
                   Dim Older = CheckWithPublished(Main, "0.0.1")
                   Assert.Single(Older)
                   Assert.StartsWith("Program seems to be up to date!", Older(0))
                   Assert.StartsWith("Program seems to be up to date!", CheckWithPublished(Main, Application.ProductVersion & vbLf).Single())
                   Assert.StartsWith("Can't read the latest version information!", CheckWithPublished(Main, Nothing).Single())
                   IO.File.Delete(IO.Path.Combine(Application.StartupPath, "Versioncheckfile.txt"))
               End Sub)
    End Sub
End Class
