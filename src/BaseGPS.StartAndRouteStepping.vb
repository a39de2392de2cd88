' Shows the chosen port's settings, tidies and checks typed latitude and longitude, starts the
' simulation, and moves the position one step per timer tick along a course or a loaded route.
' btnStart_Click opens the port, calls LoadRoutes to turn route rows into sentences in _waypoints,
' then starts PositionUpdateTimer, whose ticks run ProcessRouteRows. ProcessRouteRows reads
' waypoints back through WaypointPosition. State shared across these methods: _itemCount (port
' index, 9999 for UDP), _sentenceTotal (index of the waypoint being steered for) and
' PositionUpdateTimerInterval in milliseconds. OpenPort uses whatever _itemCount an earlier
' AppendPortDetails call left.
Imports System.IO.Ports
Imports System.Text
Imports AisInstrumentData

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' For UDP it shows IP address, local and remote port from the first UdpSettingsTable row;
    ''' otherwise it looks up the serial port by name. If no name matches, both the label and
    ''' _itemCount keep their old values. If two ports share a name, the later one wins.
    ''' </summary>
    Private Sub AppendPortDetails(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim UDPRow As dsSettings.dtUDPsettingsRow
        Dim returnstring As StringBuilder
        Dim saveport As SerialPort
        Dim i As Integer
        Dim portDetails As StringBuilder

        If lblSelectedPort.Text = ResourceStrings.StringTable.GetString(8230) Then
            UDPRow = CType(BridgeUtilities.UdpSettingsTable.Rows(0), dsSettings.dtUDPsettingsRow)
            returnstring = New StringBuilder
            returnstring.Append(UDPRow.tbIPaddress)
            returnstring.Append(ResourceStrings.StringTable.GetString(8240))
            returnstring.Append(UDPRow.tbLocalPort)
            returnstring.Append(ResourceStrings.StringTable.GetString(8240))
            returnstring.Append(UDPRow.tbRemotePort)
            lblPortDetails.Text = returnstring.ToString
        Else
            ' Starting at -1 gives the first port index 0, the index OpenPort and ClosePort take.
            i = -1
            For Each saveport In BridgeUtilities.PortCollection
                i += 1
                If saveport.PortName = lblSelectedPort.Text Then
                    _itemCount = i
                    portDetails = New StringBuilder
                    portDetails.Append(saveport.BaudRate.ToString)
                    portDetails.Append(ResourceStrings.StringTable.GetString(8240))
                    portDetails.Append(saveport.DataBits.ToString)
                    portDetails.Append(ResourceStrings.StringTable.GetString(8240))
                    portDetails.Append(saveport.Parity.ToString)
                    portDetails.Append(ResourceStrings.StringTable.GetString(8240))
                    portDetails.Append(saveport.StopBits.ToString)
                    lblPortDetails.Text = portDetails.ToString
                End If
            Next
        End If
    End Sub

    Private Sub ProcessStatusMessage(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim element As Decimal
        Dim tmpString As String

        ' Every 8246 string is first swapped for the 8184 string, then 8246 is put back only at
        ' positions 4 and 14 (1-based, as Mid counts), so that string appears only at those places
        ' when the text is parsed.
        tmpString = Replace(DegreesInputBox1.Text, ResourceStrings.StringTable.GetString(8246), ResourceStrings.StringTable.GetString(8184))
        Mid(tmpString, 4, 1) = ResourceStrings.StringTable.GetString(8246)
        Mid(tmpString, 14, 1) = ResourceStrings.StringTable.GetString(8246)
        element = BridgeUtilities.LatitudeToDecimal(tmpString)

        ' The decimal conversion always runs, even when its result is discarded and the typed text
        ' is left in the box. A valid entry is written back in the box's own format.
        If BridgeUtilities.IsLoggingEnabled And Not _isStopped Then
            ToolTip1.ToolTipTitle = ResourceStrings.StringTable.GetString(8252)
            ToolTip1.Show(ResourceStrings.StringTable.GetString(8300), DegreesInputBox1, 5000)
            DegreesInputBox1.Focus()
            ToolTip1.ToolTipTitle = ""
        Else
            DegreesInputBox1.Text = BridgeUtilities.DecimalToLatitude(element)
        End If
    End Sub

    ''' <summary>
    ''' Only the caret moves to the start; the selection length is left as it is.
    ''' </summary>
    Private Sub ClearSelection(ByVal sender As Object, ByVal e As System.EventArgs)
        DegreesInputBox1.SelectionStart = 0
    End Sub

    Private Sub ClearSecondarySelection(ByVal sender As Object, ByVal e As System.EventArgs)
        DegreesInputBox2.SelectionStart = 0
    End Sub

    ''' <summary>
    ''' Same steps as ProcessStatusMessage, but positions 5 and 15, one further on, matching the
    ''' three degree digits of longitude against two for latitude.
    ''' </summary>
    Private Sub ProcessCourseMessage(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim element As Decimal
        Dim tmpString As String

        tmpString = Replace(DegreesInputBox2.Text, ResourceStrings.StringTable.GetString(8246), ResourceStrings.StringTable.GetString(8184))
        Mid(tmpString, 5, 1) = ResourceStrings.StringTable.GetString(8246)
        Mid(tmpString, 15, 1) = ResourceStrings.StringTable.GetString(8246)
        element = BridgeUtilities.LongitudeToDecimal(tmpString)

        If BridgeUtilities.IsLoggingEnabled And Not _isStopped Then
            ToolTip1.ToolTipTitle = ResourceStrings.StringTable.GetString(8252)
            ToolTip1.Show(ResourceStrings.StringTable.GetString(8404), DegreesInputBox2, 5000)
            DegreesInputBox2.Focus()
            ToolTip1.ToolTipTitle = ""
        Else
            DegreesInputBox2.Text = BridgeUtilities.DecimalToLongitude(element)
        End If
    End Sub

    ''' <summary>
    ''' Only the key press is dropped, so no space is typed; the KeyDown event itself still reaches
    ''' other handlers.
    ''' </summary>
    Private Sub SuppressSpaceKey_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Space Then
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Any text other than the 17410 string becomes 17410, so an unset label lands on that side
    ''' first. These are the same two strings ToWaypointSentence writes for the longitude
    ''' hemisphere.
    ''' </summary>
    Private Sub UpdateStatusLabel(ByVal sender As Object, ByVal e As System.EventArgs)
        If lblEastWest.Text = ResourceStrings.StringTable.GetString(17410) Then
            lblEastWest.Text = ResourceStrings.StringTable.GetString(18084)
        Else
            lblEastWest.Text = ResourceStrings.StringTable.GetString(17410)
        End If
    End Sub

    Private Sub LoadRoutes()
        Dim routeRows As dsTargets.dtRouteRow()
        ' btnStart_Click checks the same condition, so this check only matters for other callers.
        If Not rbNormal.Checked And lblScenarioRoute.Text <> "" Then
            Try
                Dim filter As String = ResourceStrings.StringTable.GetString(9416) & _pendingText & ResourceStrings.StringTable.GetString(9440)
                routeRows = CType(BridgeUtilities.RoutesTable.Select(filter), dsTargets.dtRouteRow())
                ' A route needs at least one leg. With fewer rows nothing changes, and _waypoints
                ' keeps its previous contents.
                If routeRows.Length >= 2 Then
                    DegreesInputBox1.Text = routeRows(0).Latitude
                    DegreesInputBox2.Text = routeRows(0).Longitude
                    txtLastSentence.Text = _lastSentence
                    ' The route's points, as ToWaypointSentence writes them, for the route step and RMB: the ship
                    ' starts at the first and steers for the second.
                    _waypoints.Clear()
                    For Each routeRow As dsTargets.dtRouteRow In routeRows
                        _waypoints.Add(ToWaypointSentence(routeRow))
                    Next
                    ' Index 1 is the first destination; ProcessRouteRows takes index 0 as the
                    ' leg's origin.
                    _sentenceTotal = 1
                End If
            Catch ex As Exception
                ' An exception part-way through the loop leaves _waypoints holding only the rows
                ' added so far.
                MessageBox.Show(ResourceStrings.StringTable.GetString(20438) & ex.Message)
            End Try
        End If
    End Sub

    Private Sub UpdateTimerInterval(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The up-down is in seconds, for example 2.5 gives 2500 ms. The same value also sets the
        ' arrival distance in ProcessRouteRows.
        PositionUpdateTimerInterval = CLng(udPosUpdate.Value * 1000)
        PositionUpdateTimer.Interval = CInt(PositionUpdateTimerInterval)
    End Sub

    Public Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnStop.Enabled = True
        btnStart.Enabled = False
        GroupBox2.Enabled = False

        If Not rbNormal.Checked And lblScenarioRoute.Text <> "" Then
            LoadRoutes()
        End If

        If lblSelectedPort.Text <> "" Then
            My.Forms.frmMain.ssStatus.Text = ResourceStrings.StringTable.GetString(8610) & lblSelectedPort.Text & ResourceStrings.StringTable.GetString(8640)
            ' Lets the status bar repaint before the possibly slow OpenPort call.
            Application.DoEvents()

            If lblSelectedPort.Text = ResourceStrings.StringTable.GetString(8230) Then
                ' 9999 marks UDP; SetSettingValue's range check skips it whenever the collection
                ' holds fewer ports.
                _itemCount = 9999
            Else
                ' On failure the handler returns before any timer starts.
                If BridgeUtilities.OpenPort(_itemCount, TabText) = False Then
                    Exit Sub
                End If
            End If

            AppendPortDetails(lblSelectedPort, Nothing)
            _lastFixTime = Now
            My.Forms.frmMain.ssStatus.Text = ""
            PositionUpdateTimer.Interval = CInt(PositionUpdateTimerInterval)
            PositionUpdateTimer.Start()

            ' tbInterval is in seconds (1.5 gives 1500 ms). Zero means a one-shot: one position
            ' step and one report, then the buttons reset.
            If CDbl(tbInterval.Value) > 0 Then
                timerGPS.Interval = CInt(tbInterval.Value * 1000)
                timerGPS.Start()
            Else
                PositionUpdateTimer.Stop()
                ProcessRouteRows(Nothing, Nothing)
                ComposeTargetReport(Nothing, Nothing)
                btnStart.Enabled = True
                btnStop.Enabled = False
            End If

            If CBool(m_GeneralSettingsRow.chkAltitudeSim) Then
                ' The altitude simulation always ticks once a second, whatever the position
                ' interval is.
                AltitudeSimulationTimer.Interval = 1000
                AltitudeSimulationTimer.Start()
            End If
        Else
            ToolTip1.ToolTipTitle = ResourceStrings.StringTable.GetString(11382)
            ToolTip1.Show(ResourceStrings.StringTable.GetString(8558), lblSelectedPort, 5000)
            btnStop.Enabled = False
            btnStart.Enabled = True
            ToolTip1.ToolTipTitle = ""
        End If
    End Sub

    ''' <summary>
    ''' Releases this document's claim on the serial port it sent through (Stop, closing): the port
    ''' is closed when no other document uses it. UDP (index 9999) holds no port.
    ''' </summary>
    Private Sub SetSettingValue(ByVal portIndex As Integer, ByVal user As String)
        ' Negative indexes are ignored as well.
        If portIndex >= 0 AndAlso portIndex < BridgeUtilities.PortCollection.Count Then
            BridgeUtilities.ClosePort(portIndex, user)
        End If
    End Sub

    ''' <summary>
    ''' The position step (PositionUpdateTimer): moves the position along tbCourse at tbVelocity for
    ''' one step. With a route loaded, outside Normal mode, it shows bearing, range and cross-track
    ''' error to the next waypoint (Auto also steers for it) and, on arriving, goes on to the
    ''' following one (after the last: back along the route, or round again, or it stays there).
    ''' A fixed position does not move.
    ''' </summary>
    Private Sub ProcessRouteRows(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim here, origin, destination As CourseAndDistance.DecPos
        Dim leg As CourseAndDistance
        Dim speed As Decimal
        Dim nextPos As BridgeUtilities.DecimalPair
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

        If rbFixedPosition.Checked Then
            Exit Sub
        End If
        ' Both values are in minutes, the unit ToNmeaAngle divides by 60.
        here.DecLat = BridgeUtilities.LatitudeToDecimal(DegreesInputBox1.Text)
        here.DecLon = BridgeUtilities.LongitudeToDecimal(DegreesInputBox2.Text)
        ' Knots; under UseKilometers the speed box is km/h, as RMC reads it.
        speed = CDec(Val(tbVelocity.Text))
        If CBool(m_GeneralSettingsRow.rbKilometers) Then
            ' For example, 18.52 km/h gives 10 knots.
            speed = speed / 1.852D
        End If

        ' _sentenceTotal stays 0 until a route loads. The bounds make sure both the origin
        ' (index-1) and the destination exist.
        If Not rbNormal.Checked AndAlso _sentenceTotal > 0 AndAlso _sentenceTotal < _waypoints.Count Then
            origin = WaypointPosition(_sentenceTotal - 1)
            destination = WaypointPosition(_sentenceTotal)
            leg = New CourseAndDistance(here, destination)
            ' Arrived when the waypoint is no farther than one step.
            If leg.Distance <= speed * PositionUpdateTimerInterval / 3600000D Then
                ' At 12 knots and a 5000 ms interval, the threshold is 12 × 5000 / 3600000 ≈
                ' 0.0167. Within that distance the position snaps to the waypoint, and this tick
                ' makes no further move.
                DegreesInputBox1.Text = BridgeUtilities.DecimalToLatitude(destination.DecLat)
                DegreesInputBox2.Text = BridgeUtilities.DecimalToLongitude(destination.DecLon)
                If _sentenceTotal < _waypoints.Count - 1 Then
                    _sentenceTotal += 1
                ElseIf chkTrackBack.Checked Then
                    ' A,B,C becomes C,B,A, and index 1 steers from C to B.
                    _waypoints.Reverse()
                    _sentenceTotal = 1
                ElseIf chkLoop.Checked Then
                    ' The last waypoint moves to the front: the next leg runs from it to the first.
                    _waypoints.Insert(0, _waypoints(_waypoints.Count - 1))
                    ' A,B,C becomes C,A,B,C after the insert and C,A,B after the removal.
                    _waypoints.RemoveAt(_waypoints.Count - 1)
                    _sentenceTotal = 1
                End If
                ' With neither box checked, _sentenceTotal stays on the last index, so each later
                ' tick snaps to that waypoint again and exits.
                Exit Sub
            End If
            tbBearing.Text = leg.Course.ToString("0.0", inv)
            tbDist.Text = leg.Distance.ToString("0.00", inv)
            ' Only the size is shown; which side of the track the ship lies on is lost.
            tbXTE.Text = Math.Abs(ComputeCrossTrackDistance(origin, destination, here)).ToString("0.00", inv)
            If rbAuto.Checked Then
                ' Because the course box is read below, the new bearing takes effect in this same
                ' step.
                tbCourse.Text = tbBearing.Text
            End If
        End If

        ' ConvertToPosition counts longitude west-positive, the position boxes east-positive.
        nextPos = ConvertToPosition(here.DecLat, -here.DecLon, CDec(Val(tbCourse.Text)), speed)
        ' FirstValue is the latitude; the longitude sign is flipped back for display.
        DegreesInputBox1.Text = BridgeUtilities.DecimalToLatitude(nextPos.FirstValue)
        DegreesInputBox2.Text = BridgeUtilities.DecimalToLongitude(-nextPos.SecondValue)
    End Sub

    ''' <summary>
    ''' A dtRoute row as the sentence GetGPSData's 20422 branch reads: latitude DDMM.mmmmm,
    ''' hemisphere, longitude DDDMM.mmmmm, hemisphere, waypoint name. The hemispheres are the
    ''' strings FormatLatitude and FormatLongitude write.
    ''' </summary>
    Private Function ToWaypointSentence(ByVal row As dsTargets.dtRouteRow) As String
        Dim lat As Decimal = BridgeUtilities.LatitudeToDecimal(row.Latitude)
        Dim lon As Decimal = BridgeUtilities.LongitudeToDecimal(row.Longitude)
        ' Negative latitude gets 18096 and negative longitude 17410. These are the only strings
        ' WaypointPosition turns back into a minus sign, so the round trip keeps each sign.
        Return ResourceStrings.StringTable.GetString(20422) & "," & ToNmeaAngle(lat, "00") & "," & CStr(IIf(lat < 0, ResourceStrings.StringTable.GetString(18096), ResourceStrings.StringTable.GetString(8924))) &
            "," & ToNmeaAngle(lon, "000") & "," & CStr(IIf(lon < 0, ResourceStrings.StringTable.GetString(17410), ResourceStrings.StringTable.GetString(18084))) & "," & row.WaypointID
    End Function

    ''' <summary>
    ''' Takes minutes, writes whole degrees then the remaining minutes, and drops the sign. For
    ''' example, -3150.5 with "00" gives 52 and 30.5, so "5230.50000".
    ''' </summary>
    Private Shared Function ToNmeaAngle(ByVal minutes As Decimal, ByVal degreeFormat As String) As String
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        minutes = Math.Abs(minutes)
        Return Math.Floor(minutes / 60).ToString(degreeFormat, inv) & (minutes Mod 60).ToString("00.00000", inv)
    End Function

    ''' <summary>
    ''' The position (minutes, east and north positive) of waypoint index of _waypoints.
    ''' </summary>
    Private Function WaypointPosition(ByVal index As Integer) As CourseAndDistance.DecPos
        ' GetGPSData splits the sentence. Text16 to Text19 carry latitude, its hemisphere,
        ' longitude and its hemisphere.
        Dim wpl As LabelTexts = GetGPSData(CStr(_waypoints(index)))
        Dim position As CourseAndDistance.DecPos
        ' The first two characters are degrees times 60, and the rest are minutes: "5230.50000"
        ' gives 52 × 60 + 30.5 = 3150.5.
        position.DecLat = CDec(Val(Mid(wpl.Text16, 1, 2)) * 60 + Val(Mid(wpl.Text16, 3)))
        ' Longitude has three degree characters, so its minutes start at character 4.
        position.DecLon = CDec(Val(Mid(wpl.Text18, 1, 3)) * 60 + Val(Mid(wpl.Text18, 4)))
        If wpl.Text17 = ResourceStrings.StringTable.GetString(18096) Then
            position.DecLat = -position.DecLat
        End If
        If wpl.Text19 = ResourceStrings.StringTable.GetString(17410) Then
            position.DecLon = -position.DecLon
        End If
        Return position
    End Function

End Class
