' Advances a Class B vessel's position and fills its course, speed and position inputs.
' BuildPosition moves a latitude and longitude held in minutes of arc by dead reckoning. The time
' step is either the real time since the previous call or one timer period, and each call stamps
' _lastRadarUpdate for the next one. UpdateDockLayout runs on dock layout changes and copies
' course, speed and position from the GPS document chosen in cbGPS, whose list RefreshDockControls
' builds. LoadRoute and SetInitialPosition set the starting position and course from a stored
' route or from the settings.
Imports TD.SandDock
Imports AisInstrumentData

Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Route whose waypoints LoadRoute selects from the route table; the name is placed between two
    ''' fixed filter fragments.
    ''' </summary>
    Dim _routeName As String

    ''' <summary>
    ''' Latitude and longitude go in and come out as minutes of arc (degrees × 60); FirstValue is
    ''' latitude and SecondValue is longitude.
    ''' </summary>
    Private Function BuildPosition(ByVal latitude As Decimal, ByVal longitude As Decimal, ByVal course As Decimal, ByVal speed As Decimal, ByVal timerMode As Decimal) As BridgeUtilities.DecimalPair
        Dim result As BridgeUtilities.DecimalPair
        Dim wrapOffset As Long
        Dim latDegrees, latMinutes, totalMinutes, latFraction, startLat As Double
        Dim lonFraction, startLon, originalCourse, courseAngle, newLon As Double
        Dim lonDegrees, lonMinutes, distance, elapsedSeconds, radToDeg As Double
        Dim newLat, newLatAngle, startLatAngle, wholeDegrees, minutes As Double

        latDegrees = Int(latitude / 60 / 1)
        latMinutes = (latitude / 1) Mod 60
        totalMinutes = (latDegrees * 60 + latMinutes) * 1
        latMinutes += (latitude - totalMinutes) / 1
        latFraction = latMinutes / 60
        startLat = latDegrees + latFraction

        lonDegrees = Int(longitude / 60 / 1)
        lonMinutes = (longitude / 1) Mod 60
        totalMinutes = (lonDegrees * 60 + lonMinutes) * 1
        lonMinutes += (longitude - totalMinutes) / 1
        lonFraction = lonMinutes / 60
        startLon = lonDegrees + lonFraction

        ' Mode 0 measures real time since the previous call; any other value assumes exactly one
        ' timer tick has passed.
        If timerMode = 0 Then
            elapsedSeconds = DateDiff(DateInterval.Second, _lastRadarUpdate, Now)
        Else
            elapsedSeconds = PositionUpdateTimerInterval / 1000
        End If
        _lastRadarUpdate = Now

        ' Speed is per hour, so 12 over 60 s gives 0.2. The distance is then treated as minutes of
        ' arc and divided by 60 to get degrees.
        distance = speed / 3600 * elapsedSeconds
        courseAngle = course
        originalCourse = courseAngle

        ' Due east or west, latitude is kept and longitude moves by the departure divided by
        ' cos(latitude). The Mercator formula below would need tan of 90° for these courses.
        If originalCourse = 90 OrElse originalCourse = 270 Then
            latitude = CDec((latDegrees * 60 + latMinutes) * 1)
            radToDeg = 57.29577951
            startLat /= radToDeg
            courseAngle /= radToDeg
            newLon = startLon - distance * Math.Sin(courseAngle) / (60 * Math.Cos(startLat))
            wholeDegrees = Int(newLon)
            minutes = (newLon - wholeDegrees) * 60
            longitude = CDec((wholeDegrees * 60 + minutes) * 1)
        Else
            ' Other courses use Mercator sailing. The new latitude comes from the northing, and
            ' the longitude change is tan(course) times the difference of ln(tan(45° + lat/2)),
            ' scaled back to degrees.
            radToDeg = 57.29577951
            courseAngle /= radToDeg
            newLat = distance * Math.Cos(courseAngle) / 60 + startLat
            newLatAngle = 45 + newLat / 2
            newLatAngle /= radToDeg
            wholeDegrees = Int(newLat)
            minutes = (newLat - wholeDegrees) * 60
            latitude = CDec((wholeDegrees * 60 + minutes) * 1)
            startLatAngle = 45 + startLat / 2
            startLatAngle /= radToDeg
            newLon = startLon - radToDeg * Math.Tan(courseAngle) * Math.Log(Math.Tan(newLatAngle) / Math.Tan(startLatAngle))
            courseAngle *= radToDeg
            ' On 180 and 360 tan(course) is about zero, so the original longitude is written back
            ' instead of the recomputed one.
            If originalCourse = 180 OrElse originalCourse = 360 Then
                longitude = CDec((lonDegrees * 60 + lonMinutes) * 1)
            Else
                wholeDegrees = Int(newLon)
                minutes = (newLon - wholeDegrees) * 60
                longitude = CDec((wholeDegrees * 60 + minutes) * 1)
            End If
        End If

        ' ±10800 minutes is ±180°; crossing it shifts the value by a full 21600, e.g. 10900
        ' becomes -10700.
        If longitude < -10800 Then
            wrapOffset = 10800
            longitude = longitude + wrapOffset + 10800
        End If
        If longitude > 10800 Then
            wrapOffset = 10800
            longitude = longitude - wrapOffset - 10800
        End If

        result.FirstValue = latitude
        result.SecondValue = longitude
        Return result
    End Function

    Private Function RefreshDockControls() As Boolean
        Dim result As Boolean
        ' The list is rebuilt on every call, and the combo text is reset to the first entry each
        ' time a GPS document is added.
        cbGPS.Items.Clear()
        ' Only the GPS documents (their Tag is the GPS marker) are offered as sources.
        For Each dock As DockControl In frmMain.SandDockManager1.GetDockControls()
            If dock.DockSituation = DockSituation.Document Then
                If dock.Tag = Localization.ColumnNames.GetString(9362) Then
                    cbGPS.Items.Add(dock.TabText)
                    cbGPS.Text = CStr(cbGPS.Items(0))
                End If
            End If
        Next
        Return result
    End Function

    Private Sub HandleDockLayoutChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        UpdateDockLayout()
    End Sub

    Private Sub UpdateDockLayout()
        Dim linked As Boolean
        Dim sourceDock As DockControl
        linked = False
        If chkLinkGps.Checked Then
            If cbGPS.Items.Contains(cbGPS.Text) Then
                For Each dock As DockControl In frmMain.SandDockManager1.GetDockControls()
                    If dock.DockSituation = DockSituation.Document AndAlso dock.Tag = Localization.ColumnNames.GetString(9362) Then
                        linked = False
                        If dock.TabText = cbGPS.Text Then
                            sourceDock = dock
                            ' Values are read by control name from a nested container; heading is
                            ' copied from course over ground.
                            tbCOG.Text = sourceDock.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(9372)).Text
                            tbHDG.Text = tbCOG.Text
                            tbSOG.Text = sourceDock.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(9392)).Text
                            DegreesInputBox1.Text = sourceDock.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(6458)).Text
                            DegreesInputBox2.Text = sourceDock.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(6386)).Text
                            linked = True
                            Exit For
                        End If
                    End If
                Next
            End If
        End If
        chkLinkGps.Checked = linked
    End Sub

    Private Sub LoadRoute()
        Dim filter As String
        Dim routeRows As dsTargets.dtRouteRow()
        Dim startPos, endPos As CourseAndDistance.DecPos
        Dim leg As CourseAndDistance

        filter = Localization.ColumnNames.GetString(9416) & _routeName & Localization.ColumnNames.GetString(9440)
        routeRows = CType(BridgeUtilities.RouteTable.Select(filter), dsTargets.dtRouteRow())
        ' A route needs a start and a next waypoint. The vessel is put on the first, and
        ' _routeIndex is left pointing at the second, toward which the initial course is computed.
        If routeRows.Length >= 2 Then
            Try
                _routeIndex = 0
                DegreesInputBox1.Text = routeRows(_routeIndex).Latitude
                DegreesInputBox2.Text = routeRows(_routeIndex).Longitude
                _routeIndex += 1
                startPos.DecLat = LatitudeToDecimal(DegreesInputBox1.Text)
                startPos.DecLon = LongitudeToDecimal(DegreesInputBox2.Text)
                endPos.DecLat = LatitudeToDecimal(routeRows(_routeIndex).Latitude)
                endPos.DecLon = LongitudeToDecimal(routeRows(_routeIndex).Longitude)
                leg = New CourseAndDistance(startPos, endPos)
                tbCOG.Text = CStr(leg.Course)
                tbHDG.Text = tbCOG.Text
            Catch ex As Exception
                ' Any exception from parsing or the course calculation is shown in a message box
                ' instead of propagating.
                MessageBox.Show(Localization.ColumnNames.GetString(9446) & ex.Message)
            End Try
        End If
    End Sub

    Public Sub SetInitialPosition()
        Dim position As BridgeUtilities.DecimalPair
        Dim ownLat As Decimal = LatitudeToDecimal(GetSettingsLatitude(ClassBVesselGeneralSettingsRow))
        Dim ownLon As Decimal = LongitudeToDecimal(GetSettingsLongitude(ClassBVesselGeneralSettingsRow))
        Dim range As Decimal = CDec(Val(GetSettingsSectorRange(ClassBVesselGeneralSettingsRow)))
        ' Ranges below 1, including text that Val reads as 0, fall back to 10.
        If range < 1 Then
            range = 10
        End If
        ' The start point is placed at this range from own position, then written back as latitude
        ' and longitude text.
        position = CalculateDestinationPoint(ownLat, ownLon, range)
        DegreesInputBox1.Text = DecimalToLatitude(position.FirstValue)
        DegreesInputBox2.Text = DecimalToLongitude(position.SecondValue)
    End Sub

End Class
