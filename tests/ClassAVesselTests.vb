Imports AISTargetsCreator
Imports AisInstrumentData
Imports System.Net
Imports System.Net.Sockets

' The Class A vessel document and its update dialog, opened as the targets manager opens them.
Public Class ClassAVesselTests
    Private Shared Function S(id As Integer) As String
        Return Localization.ColumnNames.GetString(id)
    End Function

    ''' <summary>The program's main window (My.Forms' instance, as the documents reach it), UDP to listener.</summary>
    Private Shared Function StartMain(listener As UdpClient) As frmMain
        Dim form As frmMain = MainWindowTests.StartMainWindow()
        Dim udp = CType(CType(BridgeUtilities.UdpSettingsTable, DataTable).Rows(0), dsSettings.dtUDPsettingsRow)
        udp.tbIPaddress = "127.0.0.1"
        udp.tbRemotePort = CStr(CType(listener.Client.LocalEndPoint, IPEndPoint).Port)
        CType(BridgeUtilities.TargetsTable, DataTable).Rows.Clear()
        Return form
    End Function

    ''' <summary>A vessel document for key ("" adds one), through the calls BaseSelectTargets makes.</summary>
    Private Shared Function OpenVessel(key As String) As AIS_ClassA_Vessel
        Dim vessel As Object = New AIS_ClassA_Vessel(key, Global.AISTargetsCreator.My.Resources.QuestionValue, Global.AISTargetsCreator.My.Resources.NewValue)
        vessel.LoadFromXML = My.Application.Info.DirectoryPath
        vessel.LoadVesselFromFile = If(key = "", Global.AISTargetsCreator.My.Resources.DefaultMmsi, key)
        vessel.EditVessel = vessel.LoadVesselFromFile
        vessel.RegisterXmlEvents()
        Return CType(vessel, AIS_ClassA_Vessel)
    End Function

    ''' <summary>Runs action, closing (and recording) the message boxes it shows.</summary>
    Private Shared Function Dismissing(action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       shown.Add(f.Text)
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
        End Try
        Return shown
    End Function

    Private Shared Function Receive(listener As UdpClient, seconds As Double, until As Func(Of List(Of String), Boolean)) As List(Of String)
        Dim got As New List(Of String)
        Dim from As New IPEndPoint(IPAddress.Any, 0)
        Dim deadline = Now.AddSeconds(seconds)
        Do While Now < deadline AndAlso Not until(got)
            Application.DoEvents()
            Do While listener.Available > 0
                got.Add(Text.Encoding.ASCII.GetString(listener.Receive(from)))
            Loop
            Threading.Thread.Sleep(10)
        Loop
        Return got
    End Function

    ' The armoured payload of each AIS sentence whose header (after the reception reason) is header.
    Private Shared Function Payloads(got As List(Of String), header As String) As List(Of String)
        Dim found As New List(Of String)
        For Each d In got
            Dim at = d.IndexOf(header)
            If at < 0 OrElse at > 8 Then Continue For
            Dim rest = d.Substring(at + header.Length)
            rest = rest.Substring(rest.IndexOf(S(8696)) + S(8696).Length)
            found.Add(rest.Substring(0, rest.LastIndexOf(S(8706))))
        Next
        Return found
    End Function

    Private Shared Sub FillVessel(v As AIS_ClassA_Vessel)
        v.tbMMSI.Text = "244123456"
        v.tbIMOnumber.Text = "9074729"
        v.tbCallSign.Text = "PD1234"
        v.tbName.Text = "SEA STAR"
        v.tbCOG.Text = "0"
        v.tbSOG.Text = "3000"
        v.tbHDG.Text = "0"
        v.cmbNavStatus.SelectedIndex = 5
        v.tbIntervalMessage1.Value = 1
        v.tbIntervalMessage5.Value = 1
        ' The boxes' masks are the string table's; the text is what LatitudeToDecimal reads.
        v.DegreesInputBox1.Mask = ""
        v.DegreesInputBox2.Mask = ""
        v.DegreesInputBox1.Text = "30" & S(28202) & "15.2" & S(28230) & S(8924)
        v.DegreesInputBox2.Text = "10" & S(28202) & "20.2" & S(28230) & S(18084)
        v.TimeStepNumericUpDown.Value = 1
    End Sub

    <Fact>
    Public Sub StartOverUdpSendsMessages1And5OfTheDocumentMovesItAndStopEndsIt()
        Using listener As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
            Dim form = StartMain(listener)
            Try
                Dim v = OpenVessel("")
                FillVessel(v)
                ' One position step of 1.5 s after the first reports: 3000 kn north is 1.25' of latitude.
                v.PositionUpdateTimerInterval = 1500
                Dim start = v.DegreesInputBox1.Text
                ' On a machine without serial ports, Start on a serial port name stays usable.
                BridgeUtilities.PortCollection.Clear()
                v.lblAISPort.Text = "COM9"
                v.btnStart.PerformClick()
                Assert.True(v.btnStart.Enabled)
                v.lblAISPort.Text = S(8230)
                v.btnStart.PerformClick()
                Dim got = Receive(listener, 6, Function(g) Payloads(g, S(8748)).Count > 0 AndAlso v.DegreesInputBox1.Text <> start)
                v.btnStop.PerformClick()
                Assert.False(v.timerMessage1.Enabled OrElse v.timerMessage5.Enabled OrElse v.PositionUpdateTimer.Enabled)
                Dim m1 As New AisEncoderTests.Bits(Payloads(got, S(8682))(0), 28)
                Assert.Equal({1L, 244123456, 5, 1023, 0, 0}, {m1.U(0, 6), m1.U(8, 30), m1.U(38, 4), m1.U(50, 10), m1.U(116, 12), m1.U(128, 9)})
                Assert.Equal({6202000L, 18152000L}, {m1.S(61, 28), m1.S(89, 27)})
                Dim m5 As New AisEncoderTests.Bits(Payloads(got, S(8734))(0) & Payloads(got, S(8748))(0), 71)
                Assert.Equal({5L, 244123456, 9074729}, {m5.U(0, 6), m5.U(8, 30), m5.U(40, 30)})
                Assert.Equal({"PD1234", "SEA STAR"}, {m5.T(70, 7).TrimEnd("@"c, " "c), m5.T(112, 20).TrimEnd("@"c, " "c)})
                Assert.Equal(BridgeUtilities.DecimalToLatitude(1816.45D), v.DegreesInputBox1.Text)
                Assert.Equal(BridgeUtilities.DecimalToLongitude(620.2D), v.DegreesInputBox2.Text)
            Finally
                form.Dispose()
            End Try
        End Using
    End Sub
    <Fact>
    Public Sub SaveRefusesASixDigitImoAndEditingOpensTheSavedTargetWithItsDialog()
        Using listener As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
            Dim form = StartMain(listener)
            Try
                Dim v = OpenVessel("")
                FillVessel(v)
                v.tbIMOnumber.Text = "907472"
                Dim shown = Dismissing(Sub()
                                           Try
                                               v.btnSave.PerformClick()
                                           Catch ex As MissingMemberException
                                           End Try
                                       End Sub)
                Assert.Single(shown)
                Assert.Null(AIS_ClassA_frmUpdate.FindTarget("907472"))
                v.tbIMOnumber.Text = "9074729"
                v.btnSave.PerformClick()
                Assert.Equal("9074729", v.TabText)
                Dim edited = OpenVessel("9074729")
                Assert.Equal({"9074729", "244123456", "SEA STAR", "PD1234"}, {edited.TabText, edited.tbMMSI.Text, edited.tbName.Text, edited.tbCallSign.Text})
                Dim dialog = form.SandDockManager1.GetDockControls().OfType(Of AIS_ClassA_frmUpdate)().Single()
                Application.DoEvents()
                Assert.Equal({"9074729", "SEA STAR"}, {dialog.TabText, dialog.tbName.Text})
            Finally
                form.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheUpdateDialogSavesAndLoadsTllRaimAndDestination()
        Using listener As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
            Dim form = StartMain(listener)
            Try
                Dim added As New AIS_ClassA_frmUpdate()
                added.Manager = form.SandDockManager1
                added.Open()
                Application.DoEvents()
                added.tbImoNumber.Text = "1234567"
                added.chkRAIM.Checked = True
                added.chkTLL.Checked = True
                added.tbDestination.Text = "ROTTERDAM"
                added.btnSave.PerformClick()
                Dim edited As New AIS_ClassA_frmUpdate()
                edited.TargetName = "1234567"
                edited.Manager = form.SandDockManager1
                edited.Open()
                Application.DoEvents()
                Assert.True(edited.chkRAIM.Checked AndAlso edited.chkTLL.Checked)
                Assert.Equal("ROTTERDAM", edited.tbDestination.Text)
            Finally
                form.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub OnlyOneTargetCanBeOwnShip()
        Using listener As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
            Dim form = StartMain(listener)
            Try
                Dim first = OpenVessel("")
                Dim second = OpenVessel("")
                first.chkOwnShip.Checked = True
                Dim shown = Dismissing(Sub() second.chkOwnShip.Checked = True)
                Assert.Single(shown)
                Assert.True(first.chkOwnShip.Checked)
                Assert.False(second.chkOwnShip.Checked)
            Finally
                form.Dispose()
            End Try
        End Using
    End Sub
    <Fact>
    Public Sub RadarSentencesCarryTheCpaAgainstTheOwnShipGps()
        Using listener As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
            Dim form = StartMain(listener)
            Try
                ' A saved GPS state (as GpsTests has it), then GPS 1.
                Dim table = CType(BridgeUtilities.GpsTable, dsInstruments.dtGPSDataTable)
                table.Clear()
                Dim row = CType(table.NewRow(), dsInstruments.GpsRow)
                row.ID = "" : row.Description = "" : row.DegreesInputBox1 = "" : row.DegreesInputBox2 = ""
                row.tbCourse = "0" : row.tbVelocity = "0" : row.tbAltitude = "0" : row.udUTCOffset = "0" : row.tbMagVar = "0"
                row.DateTimePicker1 = CStr(Now) : row.DateTimePicker2 = CStr(Now) : row.lblEW = S(18084)
                row.GsvEnabled = CStr(False) : row.lblScenarioRoute = "" : row.udPosUpdate = "1"
                table.Rows.Add(row)
                form.btnGPS1.PerformClick()
                Application.DoEvents()
                ' The own ship: the GPS document under the tab text the radar looks for, at latitude 30,
                ' longitude 10, course 0 at 10 kn (its boxes under the names Class A reads).
                Dim gps = CType(form.SandDockManager1.ActiveTabbedDocument, BaseGPS)
                gps.TabText = S(8762)
                gps.DegreesInputBox1.Name = S(6458)
                gps.DegreesInputBox2.Name = S(6386)
                gps.DegreesInputBox1.Mask = ""
                gps.DegreesInputBox2.Mask = ""
                gps.DegreesInputBox1.Text = "30" & S(28202) & "0" & S(28230) & S(8924)
                gps.DegreesInputBox2.Text = "10" & S(28202) & "0" & S(28230) & S(18084)
                gps.tbCourse.Text = "0"
                gps.Controls(S(7752)).Controls(S(9392)).Text = "10"
                ' The target 5' north heading south at 10 kn: they meet (CPA 0) in 15 minutes.
                Dim v = OpenVessel("")
                FillVessel(v)
                v.DegreesInputBox1.Text = "30" & S(28202) & "5" & S(28230) & S(8924)
                v.DegreesInputBox2.Text = "10" & S(28202) & "0" & S(28230) & S(18084)
                v.tbCOG.Text = "180"
                v.tbSOG.Text = "10"
                v.PositionUpdateTimerInterval = 60000
                v.lblAISPort.Text = S(8230)
                v.lblRadarPort.Text = S(8230)
                v.btnStart.PerformClick()
                Dim radar = S(8780)
                Dim got = Receive(listener, 5, Function(g) g.Any(Function(d) d.StartsWith(radar & S(8838))))
                v.btnStop.PerformClick()
                Assert.Contains(got, Function(d) d.StartsWith(radar & S(8790)))
                Assert.Contains(got, Function(d) d.StartsWith(radar & S(8930)))
                Dim field As Func(Of Double, Integer, String) = Function(x, style) S(8240) & Replace(Format(x, S(style)), S(8240), S(8774)) & S(8240)
                Dim ttm = got.First(Function(d) d.StartsWith(radar & S(8838)))
                Assert.Contains(field(5, 8850) & Replace(Format(360, S(8870)), S(8240), S(8774)) & S(8240), ttm)
                Assert.Contains(field(0, 8850) & Replace(Format(15, S(8902)), S(8240), S(8774)) & S(8240), ttm)
            Finally
                form.Dispose()
            End Try
        End Using
    End Sub
End Class
