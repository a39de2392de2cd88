Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports AISTargetsCreator
Imports AisInstrumentData

' The own-ship GPS document (BaseGPS) as the program opens it from the main window (under xvfb):
' sentences over UDP to a listener on 127.0.0.1, the position step, a route's RMB and XTE, the
' sentence fields, and the state saved on closing. Texts come from the string
' table, so expected texts are built with the same calls.
Public Class GpsTests
    Private Shared Function S(id As Integer) As String
        Return ResourceStrings.StringTable.GetString(id)
    End Function

    ' The main window (the default instance, which BaseGPS reaches as My.Forms.frmMain) with fresh
    ' settings, the UDP row pointing at the listener and a saved GPS state (ID "", the tab text
    ' OpenGpsTarget gives); then GPS 1.
    Private Shared Function OpenGps(listener As UdpClient, ByRef form As frmMain) As BaseGPS
        form = MainWindowTests.StartMainWindow()
        Dim udp = CType(CType(BridgeUtilities.UdpSettingsTable, DataTable).Rows(0), dsSettings.dtUDPsettingsRow)
        udp.tbIPaddress = "127.0.0.1"
        udp.tbRemotePort = CType(listener.Client.LocalEndPoint, IPEndPoint).Port.ToString()
        Dim general = CType(CType(BridgeUtilities.GeneralSettingsTable, DataTable).Rows(0), dsSettings.dtGeneralSettingsRow)
        general.tbMagVar = "0"
        general.tbUTCoffset = "0"
        general.rbVersion230 = CStr(False)
        Dim table = CType(BridgeUtilities.GpsTable, dsInstruments.dtGPSDataTable)
        table.Clear()
        Dim row = CType(table.NewRow(), dsInstruments.GpsRow)
        row.ID = ""
        row.Description = "saved"
        row.DegreesInputBox1 = ""
        row.DegreesInputBox2 = ""
        row.tbCourse = "0"
        row.tbVelocity = "0"
        row.tbAltitude = "0"
        row.DateTimePicker1 = CStr(Now)
        row.DateTimePicker2 = CStr(Now)
        row.udUTCOffset = "0"
        row.tbMagVar = "0"
        row.lblEW = S(18084)
        row.GllEnabled = True
        row.RmcEnabled = True
        row.VtgEnabled = True
        row.ZdaEnabled = False
        row.GgaEnabled = True
        row.GsaEnabled = True
        row.GsvEnabled = CStr(False)
        row.RmbEnabled = False
        row.lblScenarioRoute = ""
        row.udPosUpdate = "1"
        table.Rows.Add(row)
        form.btnGPS1.PerformClick()
        Application.DoEvents()
        Dim gps = CType(form.SandDockManager1.ActiveTabbedDocument, BaseGPS)
        gps.lblSelectedPort.Text = S(8230)
        Return gps
    End Function

    ' A position in the text LatitudeToDecimal/LongitudeToDecimal read (the boxes' masks are the
    ' string table's, so they are cleared).
    Private Shared Sub PlacePosition(gps As BaseGPS, lat As String, lon As String)
        gps.DegreesInputBox1.Mask = ""
        gps.DegreesInputBox2.Mask = ""
        gps.DegreesInputBox1.Text = lat & S(28230) & S(8924)
        gps.DegreesInputBox2.Text = lon & S(28230) & S(18084)
    End Sub

    Private Shared Function Receive(listener As UdpClient, seconds As Double, Optional until As Func(Of Boolean) = Nothing) As List(Of String)
        Dim got As New List(Of String)
        Dim from As New IPEndPoint(IPAddress.Any, 0)
        Dim deadline = Now.AddSeconds(seconds)
        Do While Now < deadline AndAlso (until Is Nothing OrElse Not until())
            Application.DoEvents()
            Do While listener.Available > 0
                got.Add(Text.Encoding.ASCII.GetString(listener.Receive(from)))
            Loop
            Threading.Thread.Sleep(10)
        Loop
        Return got
    End Function

    ' The sentence body of a datagram framed by RunPortLoop, after checking its checksum: the XOR of
    ' the body and separator ($ and ! skipped, up to a *), then the line end.
    Private Shared Function Body(datagram As String) As String
        Assert.EndsWith(S(20532), datagram)
        Dim framed = datagram.Substring(0, datagram.Length - S(20532).Length)
        Dim cut = framed.LastIndexOf(S(28042))
        Dim x As Integer = 0
        For Each c As Char In framed.Substring(0, cut) & S(28042)
            If c = "*"c Then Exit For
            If c <> "$"c AndAlso c <> "!"c Then x = x Xor AscW(c)
        Next
        Assert.Equal(x.ToString(S(28160)), framed.Substring(cut + S(28042).Length))
        Return framed.Substring(0, cut)
    End Function

    Private Shared Function Sentence(got As List(Of String), header As Integer) As String
        Return got.Select(AddressOf Body).First(Function(b) b.StartsWith(S(header)))
    End Function

    <Fact>
    Public Sub StartSendsTheTickedSentencesAndMovesThePositionStopEndsIt()
        Using listener As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
            Dim form As frmMain = Nothing
            Dim gps = OpenGps(listener, form)
            Try
                Assert.Equal("saved", gps.tbDesc.Text)
                PlacePosition(gps, "30" & S(28202) & "15.2", "10" & S(28202) & "20.2")
                ' Course 0 at 3600 kn: one step of 1 s moves one minute of latitude north.
                gps.tbVelocity.Text = "3600"
                Dim start = gps.DegreesInputBox1.Text
                gps.btnStart.PerformClick()
                Dim got = Receive(listener, 5, Function() gps.DegreesInputBox1.Text <> start)
                Assert.Equal(BridgeUtilities.DecimalToLatitude(1816.2D), gps.DegreesInputBox1.Text)
                Assert.Equal(BridgeUtilities.DecimalToLongitude(620.2D), gps.DegreesInputBox2.Text)
                got.AddRange(Receive(listener, 1.5))
                gps.btnStop.PerformClick()
                For Each header In {18542, 20824, 20906, 21004, 21042}
                    Assert.NotNull(Sentence(got, header))
                Next
                Assert.False(gps.PositionUpdateTimer.Enabled Or gps.timerGPS.Enabled Or gps.AltitudeSimulationTimer.Enabled)
            Finally
                form.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SentenceFieldsOfVtgZdaGsvGllAndNoRmbWithoutARoute()
        Using listener As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
            Dim form As frmMain = Nothing
            Dim gps = OpenGps(listener, form)
            Try
                gps.tbCourse.Text = "10"
                ' An empty speed box is read as 0 kn, as the position step reads it.
                gps.tbVelocity.Text = ""
                gps.udMagVar.Value = 5
                gps.lblEastWest.Text = S(18084)
                gps.udUTCOffset.Value = 5.75D
                gps.tbSats.Value = 4
                gps.chkZDA.Checked = True
                gps.chkGSV.Checked = True
                gps.rbNavigate.Checked = True
                gps.chkRMB.Enabled = True
                gps.chkRMB.Checked = True
                ' An interval of 0 sends one round at once.
                gps.tbInterval.Value = 0
                gps.btnStart.PerformClick()
                Dim got = Receive(listener, 0.5)
                Dim f As Func(Of Double, String) = Function(n) Replace(Format(n, S(20876)), S(8240), S(8774))
                ' VTG's magnetic course is the true course less the easterly variation.
                Assert.Equal(S(20906) & f(10) & S(20924) & f(5) & S(20934) & Replace(Format(0, S(20860)), S(8240), S(8774)) & S(20944) & Replace(Format(0, S(20842)), S(8240), S(8774)) & S(20954), Sentence(got, 20906))
                Assert.Contains(S(8240) & Replace(Format(0, S(20860)), S(8240), S(8774)) & S(8240) & f(10) & S(8240), Sentence(got, 20824))
                ' ZDA's zone: 5.75 hours is 5 hours and 45 minutes.
                Assert.EndsWith("5" & S(8240) & "45", Sentence(got, 20962))
                ' GSV: azimuth and the last value in the 21086 format.
                Dim fields = Sentence(got, 21068).Substring(S(21068).Length).Split({S(8240)}, StringSplitOptions.None)
                For i = 3 To fields.Length - 4 Step 4
                    Assert.Contains(fields(i + 2), Enumerable.Range(0, 360).Select(Function(n) CDbl(n).ToString(S(21086))))
                    Assert.Contains(fields(i + 3), Enumerable.Range(0, 100).Select(Function(n) CDbl(n).ToString(S(21086))))
                Next
                ' GLL's fraction of a second has two digits.
                Dim gll = Sentence(got, 18542)
                Dim at = gll.IndexOf(Format(gps.DateTimePicker1.Value, S(20788)) & S(8774)) + (Format(gps.DateTimePicker1.Value, S(20788)) & S(8774)).Length
                Assert.Equal(2, gll.Length - at - (S(8240) & gps.cmbStatus.Text).Length)
                Assert.DoesNotContain(got, Function(d) d.StartsWith(S(21114)))
            Finally
                form.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub NavigatingARouteSendsRmbAndXte()
        Using listener As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
            Dim form As frmMain = Nothing
            Dim gps = OpenGps(listener, form)
            Try
                ' The route's waypoints as LoadRoutes makes them of dtRoute rows;
                ' the ship is at the first and steers for the second, 60 NM north.
                Dim waypoints = CType(GetType(BaseGPS).GetField("_waypoints", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(gps), ArrayList)
                waypoints.Add(S(20422) & ",3015.20000," & S(8924) & ",01020.20000," & S(18084) & ",WP1")
                waypoints.Add(S(20422) & ",3115.20000," & S(8924) & ",01020.20000," & S(18084) & ",WP2")
                GetType(BaseGPS).GetField("_sentenceTotal", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(gps, 1)
                PlacePosition(gps, "30" & S(28202) & "15.2", "10" & S(28202) & "20.2")
                gps.rbNavigate.Checked = True
                gps.chkRMB.Checked = True
                gps.chkXTE.Checked = True
                gps.tbInterval.Value = 0
                gps.btnStart.PerformClick()
                Dim got = Receive(listener, 0.5)
                Assert.Equal("60.00", gps.tbDist.Text)
                Assert.Contains(S(8240) & "WP1" & S(8240) & "WP2" & S(8240) & "3115.200" & S(8240), Sentence(got, 21114))
                Assert.NotNull(Sentence(got, 21166))
            Finally
                form.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ClosingSavesTheStateThatTheNextOpeningShows()
        Using listener As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
            Dim form As frmMain = Nothing
            Dim gps = OpenGps(listener, form)
            Try
                gps.tbDesc.Text = "changed"
                gps.chkZDA.Checked = True
                gps.Close()
                Dim row = CType(BridgeUtilities.GpsTable, dsInstruments.dtGPSDataTable).Rows.Cast(Of dsInstruments.GpsRow)().Single()
                Assert.Equal("changed", row.Description)
                Assert.True(row.ZdaEnabled)
                form.btnGPS1.PerformClick()
                Application.DoEvents()
                gps = CType(form.SandDockManager1.ActiveTabbedDocument, BaseGPS)
                Assert.Equal("changed", gps.tbDesc.Text)
                Assert.True(gps.chkZDA.Checked)
            Finally
                form.Dispose()
            End Try
        End Using
    End Sub
End Class
