' The start: start.sh serves only while both of its servers run.
Public Class StartTests

    <Test>
    Public Sub TheStartEndsWhenItsPortIsTaken()
        ' Port 0 lets the system pick a free port, and holding it open keeps start.sh's web server
        ' from binding there.
        Dim taken As New Sockets.TcpListener(IPAddress.Loopback, 0)
        taken.Start()
        Dim server As Process = Site.StartServer(CType(taken.LocalEndpoint, IPEndPoint).Port)
        Try
            ' WaitForExit gives False if start.sh still runs after 60 seconds.
            Assert.That(server.WaitForExit(60000), [Is].True, "start.sh went on without its web server")
            Assert.That(server.ExitCode, [Is].Not.EqualTo(0))
        Finally
            ' Stops a start.sh that outlived the wait.
            If Not server.HasExited Then Process.Start("kill", "-TERM " & server.Id).WaitForExit()
            taken.Stop()
        End Try
    End Sub

End Class
