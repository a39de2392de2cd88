Imports System.Configuration
Imports System.IO
Imports AISTargetsCreator

' The update check (clsVersionUpdate through the SOAP proxy) against the update-service stand-in
' (stubs/UpdateService), run in-process on a free 127.0.0.1 port.
Public Class UpdateCheckTests
    Private Shared Function FreePort() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    ' Points My.Settings' service URL (Friend in the program) at the given port.
    Private Shared Sub PointServiceAt(port As Integer)
        Dim settings = CType(GetType(clsVersionUpdate).Assembly.GetType("AISTargetsCreator.My.MySettings").
            GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
        settings("AISTargetsCreator_UpdateChecker_UpdateChecker") = String.Format("http://127.0.0.1:{0}/UpdateChecker.asmx", port)
    End Sub

    Private Shared Function CheckAgainst(latestVersion As String) As clsVersionUpdate.NewVersionAvailable
        Dim port = FreePort()
        Dim data = Path.GetTempFileName()
        File.WriteAllText(data, String.Format("<products><product name=""AIStargets"" latestVersion=""{0}"" downloadURL=""http://127.0.0.1/dl"" /></products>", latestVersion))
        Try
            Using server As New UpdateService.UpdateServer(port, data)
                server.Start()
                PointServiceAt(port)
                Dim check As New clsVersionUpdate()
                Return check.NewerVersionIsAvailable()
            End Using
        Finally
            File.Delete(data)
        End Try
    End Function

    <Fact>
    Public Sub NewerVersionOnTheServiceIsAvailable()
        Assert.Equal(clsVersionUpdate.NewVersionAvailable.Available, CheckAgainst("9999.0"))
    End Sub

    <Fact>
    Public Sub OlderOrSameVersionIsNotAvailable()
        Assert.Equal(clsVersionUpdate.NewVersionAvailable.NotAvailable, CheckAgainst("0.0"))
    End Sub

    <Fact>
    Public Sub NoServiceIsUnknown()
        PointServiceAt(FreePort())
        Assert.Equal(clsVersionUpdate.NewVersionAvailable.Unknown, New clsVersionUpdate().NewerVersionIsAvailable())
    End Sub
End Class
