Imports AISTargetsCreator
Imports AisInstrumentData
Imports ResourceStrings

' BridgeUtilities as the windows call it: the send path (UDP), the settings file, the import.
Public Class BridgeUtilitiesTests
    <Fact>
    Public Sub RunPortLoopSendsTheFramedSentenceToTheUdpPeer()
        Dim form = MainWindowTests.StartMainWindow()
        Using listener As New Net.Sockets.UdpClient(New Net.IPEndPoint(Net.IPAddress.Loopback, 0))
            Try
                Dim row = CType(CType(BridgeUtilities.UdpSettingsTable, DataTable).Rows(0), dsSettings.dtUDPsettingsRow)
                row.tbIPaddress = "127.0.0.1"
                row.tbRemotePort = CStr(CType(listener.Client.LocalEndPoint, Net.IPEndPoint).Port)
                listener.Client.ReceiveTimeout = 5000

                BridgeUtilities.RunPortLoop("GPS1", 9999, "$GPGLL,4916.45,N", True)

                Dim from As Net.IPEndPoint = Nothing
                Dim received As String = Text.Encoding.ASCII.GetString(listener.Receive(from))
                Dim body As String = "$GPGLL,4916.45,N" & StringTable.GetString(28042)
                Dim sum As Integer = 0
                For Each c As Char In body
                    If c <> "$"c Then sum = sum Xor AscW(c)
                Next
                Assert.Equal(body & sum.ToString(StringTable.GetString(28160)) & StringTable.GetString(20532), received)
                Assert.Contains(received, form.rtbTrace.Text)
            Finally
                form.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SettingsFileRoundTripKeepsParityAndStopBits()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "aistc-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        BridgeUtilities.AppDataDirectory = New IO.DirectoryInfo(folder)

        BridgeUtilities.LoadCommSettings()
        Assert.Equal(1, CType(BridgeUtilities.GeneralSettingsTable, DataTable).Rows.Count)
        Assert.Equal(16, CType(BridgeUtilities.UdpSettingsTable, DataTable).Rows.Count)

        Dim comm = CType(BridgeUtilities.CommSettingsTable, DataTable)
        comm.Rows.Clear()
        comm.Rows.Add(New Object() {"/dev/ttyS0", 4800, 7, BridgeUtilities.Items(IO.Ports.Parity.Even), BridgeUtilities.AlternateItems(IO.Ports.StopBits.Two), ""})
        BridgeUtilities.SaveInstrumentSchema()
        BridgeUtilities.LoadCommSettings()

        Dim port = CType(CType(BridgeUtilities.PortCollection, ArrayList)(0), IO.Ports.SerialPort)
        Assert.Equal(1, CType(BridgeUtilities.PortCollection, ArrayList).Count)
        Assert.Equal(IO.Ports.Parity.Even, port.Parity)
        Assert.Equal(IO.Ports.StopBits.Two, port.StopBits)
        Assert.Equal(4800, port.BaudRate)
        Assert.Equal(1, CType(BridgeUtilities.GeneralSettingsTable, DataTable).Rows.Count)
    End Sub

    <Fact>
    Public Sub ImportAddsOneTargetPerLine()
        Dim form = MainWindowTests.StartMainWindow()
        Dim file As String = StringTable.GetString(28792)
        IO.File.WriteAllLines(file, {"211000001;ALPHA;DAAA;x", "211000002;BRAVO;DBBB;x", "211000003;CHARLIE;DCCC;x"})
        ' The import ends with a message box; close it when it comes up.
        Dim closer As New Timer() With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If f IsNot form Then f.Close()
                                    Next
                                End Sub
        Try
            Dim before As Integer = CType(BridgeUtilities.TargetsTable, DataTable).Rows.Count
            closer.Start()
            form.ImportTargetsToolStripMenuItem.PerformClick()
            Dim rows = CType(BridgeUtilities.TargetsTable, DataTable).Rows
            Assert.Equal(before + 3, rows.Count)
            Assert.Equal("BRAVO", CType(rows(before + 1), dsTargets.dtTargetRow).tbName)
            ' The Boolean columns the line does not fill start as False.
            Assert.False(CType(rows(before + 1), dsTargets.dtTargetRow).chkRAIM)
            Assert.True(IO.File.Exists(BridgeUtilities.AppDataDirectory.FullName & StringTable.GetString(27388)))
        Finally
            closer.Dispose()
            IO.File.Delete(file)
            form.Dispose()
        End Try
    End Sub
End Class
