' Moves a simulated vessel target along waypoints taken from a shared route table, or by dead
' reckoning when the route has fewer than two points. BuildTargetRoutes puts the target on the
' first waypoint, aims it at the second and leaves RouteIndex pointing at that waypoint.
' UpdateTargetFromRoute is then called repeatedly to advance one step, landing on a waypoint and
' moving RouteIndex on when a step would pass it. Position, course and speed live as text in the
' form's boxes and labels, which each step reads back as its starting state. The remaining members
' read another document's displayed data, check the IMO number on load and refresh the display.
Imports AisInstrumentData

Partial Public Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

#Region " Public Fields "
#End Region

#Region " Private Fields "

#End Region


#Region " Private Methods "

    ''' <summary>
    ''' Needs at least two waypoints for RouteName; with fewer it returns without touching the
    ''' position or RouteIndex. When it finishes, RouteIndex is 1, the waypoint the target is
    ''' steering toward.
    ''' </summary>
    Private Sub BuildTargetRoutes()

        Dim wrsr As dsTargets.dtRouteRow()
        Dim pt1 As CourseAndDistance.DecPos
        Dim x As CourseAndDistance.DecPos
        Dim cd As CourseAndDistance
        Dim chartltext As String

        chartltext = Localization.ColumnNames.GetString(9416) & RouteName & Localization.ColumnNames.GetString(9440)
        wrsr = CType(BridgeUtilities.RouteTable.Select(chartltext), dsTargets.dtRouteRow())
        If wrsr.Length < 2 Then Exit Sub
        Try
            RouteIndex = 0

            Me.mtbLatitude.Text = wrsr(RouteIndex).Latitude
            Me.mtbLongitude.Text = wrsr(RouteIndex).Longitude
            RouteIndex += 1

            ' The start point is parsed back from the text just written, so it goes through the
            ' same conversion as every later step.
            pt1.DecLat = ToDecimalValue(Me.mtbLatitude.Text)
            pt1.DecLon = ToDecimalLenient(Me.mtbLongitude.Text)
            x.DecLat = ToDecimalValue(wrsr(RouteIndex).Latitude)
            x.DecLon = ToDecimalLenient(wrsr(RouteIndex).Longitude)
            cd = New CourseAndDistance(pt1, x)

            ' The course from waypoint 0 to waypoint 1 goes into both the course label and the
            ' heading box, and UpdateTargetFromRoute later reads it back from the label.
            Me.lblCRS.Text = CStr(cd.Course)
            Me.tbHDG.Text = Me.lblCRS.Text

        Catch ex As Exception
            MessageBox.Show("Al realizar la trayectoria: " & ex.StackTrace)
        End Try

    End Sub

    Public Sub SetInitialPosition()
        Dim m As BridgeUtilities.DecimalPair
        Dim lat As Decimal = ToDecimalValue(TargetSettings.tbInitLatPos)
        Dim lon As Decimal = ToDecimalLenient(TargetSettings.tbInitLonPos)
        Dim range As Decimal = CDec(Val(TargetSettings.udInitRange))
        ' Val gives 0 for non-numeric text, so an empty or invalid range also falls back to 10.
        If range < 1 Then
            range = 10
        End If
        m = CheckDecimalRange(lat, lon, range)
        Me.mtbLatitude.Text = ConvertDecimalToObject(m.FirstValue)
        Me.mtbLongitude.Text = ConvertDecimalToText(m.SecondValue)
    End Sub

    Private Sub UpdateTargetFromRoute()

        Dim pt1 As CourseAndDistance.DecPos
        Dim x, y, z As CourseAndDistance.DecPos
        Dim nextpos, posMidzon, text2 As String
        Dim dlat, dlon As Decimal
        Dim curLat, curLon As Decimal
        Dim m As BridgeUtilities.DecimalPair
        Dim rutaswrsr As dsTargets.dtRouteRow()
        Dim crsdist As CourseAndDistance
        Dim crsnext As CourseAndDistance
        Dim chartltext As String

        If CBool(TargetSettings.rbNauticalMiles) Then
            ' The speed text is made numeric by swapping one localized separator for another.
            Speed = CSng(CDbl(Replace(Me.lblSPD.Text, Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774))))
        Else
            ' Outside nautical-mile mode the value is divided by 1.852, the number of kilometres
            ' in a nautical mile, so 18.52 becomes 10.
            Speed = CSng(CDbl(Replace(Me.lblSPD.Text, Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774))) / 1.852)
        End If
        Course = CSng(CDbl(Me.lblCRS.Text))

        curLat = ToDecimalValue(Me.mtbLatitude.Text)
        curLon = ToDecimalLenient(Me.mtbLongitude.Text)
        ' The longitude is negated going into ComputePosition, and it is negated again every time
        ' a result is written back. So m.SecondValue carries the opposite sign of the displayed
        ' longitude throughout the method.
        m = ComputePosition(curLat, curLon * -1, CDec(Course), CDec(Speed))

        chartltext = Localization.ColumnNames.GetString(9416) & RouteName & Localization.ColumnNames.GetString(9440)
        rutaswrsr = CType(BridgeUtilities.RouteTable.Select(chartltext), dsTargets.dtRouteRow())
        ' With fewer than two rows there is no leg, so the target moves on by dead reckoning.
        If rutaswrsr.Length < 2 Then
            Me.mtbLatitude.Text = ConvertDecimalToObject(m.FirstValue)
            Me.mtbLongitude.Text = ConvertDecimalToText(m.SecondValue * -1)
            Exit Sub
        End If

        x.DecLat = ToDecimalValue(Me.mtbLatitude.Text)
        x.DecLon = ToDecimalLenient(Me.mtbLongitude.Text)
        If RouteIndex = 0 Then
            nextpos = rutaswrsr(rutaswrsr.Length - 1).Latitude
            posMidzon = rutaswrsr(rutaswrsr.Length - 1).Longitude
        Else
            nextpos = rutaswrsr(RouteIndex - 1).Latitude
            posMidzon = rutaswrsr(RouteIndex - 1).Longitude
        End If
        pt1.DecLat = ToDecimalValue(nextpos)
        pt1.DecLon = ToDecimalLenient(posMidzon)

        y.DecLat = ToDecimalValue(rutaswrsr(RouteIndex).Latitude)
        y.DecLon = ToDecimalLenient(rutaswrsr(RouteIndex).Longitude)
        ' dlat holds the distance to the current waypoint and dlon holds the bearing to it.
        crsdist = New CourseAndDistance(x, y)
        dlat = crsdist.Distance
        dlon = crsdist.Course

        text2 = ConvertDecimalToObject(m.FirstValue)
        z.DecLat = ToDecimalValue(text2)
        text2 = ConvertDecimalToText(m.SecondValue * -1)
        z.DecLon = ToDecimalLenient(text2)
        ' crsnext measures how far this step's dead-reckoned position lies from the current one.
        crsnext = New CourseAndDistance(x, z)

        ' If the step is longer than the remaining distance, the target lands exactly on the
        ' waypoint instead of passing it. For example, with 0.3 left and a step of 0.5, it lands
        ' on the waypoint and RouteIndex advances.
        If dlat < crsnext.Distance Then
            m.FirstValue = y.DecLat
            m.SecondValue = y.DecLon * -1
            RouteIndex += 1
            ' Moving past the last waypoint stops all four timers and re-enables Start, leaving
            ' the target on the final waypoint.
            If rutaswrsr.Length <= RouteIndex Then
                Me.tmrPosition.Stop()
                Me.tmrReport.Stop()
                Me.tmrStaticData.Stop()
                Me.tmrRoute.Stop()
                Me.btnStart.Enabled = True
                Me.btnStop.Enabled = False
            Else
                ' Course and distance are recomputed from the reached waypoint to the next one, so
                ' the displayed course turns at the waypoint.
                y.DecLat = ToDecimalValue(rutaswrsr(RouteIndex).Latitude)
                y.DecLon = ToDecimalLenient(rutaswrsr(RouteIndex).Longitude)
                Me.mtbLatitude.Text = ConvertDecimalToObject(m.FirstValue)
                Me.mtbLongitude.Text = ConvertDecimalToText(m.SecondValue * -1)
                x.DecLat = ToDecimalValue(Me.mtbLatitude.Text)
                x.DecLon = ToDecimalLenient(Me.mtbLongitude.Text)
                crsdist = New CourseAndDistance(x, y)
                dlat = crsdist.Distance
                dlon = crsdist.Course
            End If
        End If

        CourseText = CStr(dlon)
        If CBool(TargetSettings.rbNauticalMiles) Then
            DistanceText = Replace(Format(dlat, "0.0"), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774))
        Else
            ' In kilometre mode the nautical distance is multiplied by 1.852, so 2.0 is shown as
            ' "3.7".
            DistanceText = Replace(Format(dlat * 1.852, "0.0"), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774))
        End If

        Me.lblCRS.Text = CourseText
        Me.tbHDG.Text = CourseText
        ' The position written here is either the dead-reckoned point or the waypoint just
        ' reached, and the next call starts from it.
        Me.mtbLatitude.Text = ConvertDecimalToObject(m.FirstValue)
        Me.mtbLongitude.Text = ConvertDecimalToText(m.SecondValue * -1)

    End Sub

    ''' <summary>
    ''' Looks through the docked document windows for one whose tab text matches, and reads course,
    ''' speed, latitude and longitude from its named child controls. If nothing matches, or a lookup
    ''' throws, the exception is swallowed and info comes back holding whatever was set so far.
    ''' </summary>
    Private Function GetOwnShipInfo(ByVal tabText As String) As Object
        Dim CurrentVessel As TD.SandDock.DockControl
        Dim Window As TD.SandDock.DockControl
        Dim info As OwnShipInfo

        Try
            Dim WindowsArray As TD.SandDock.DockControl() = CType(My.Forms.frmMain.SandDockManager1.GetDockControls(), TD.SandDock.DockControl())

            For Each Window In WindowsArray
                If Window.DockSituation = TD.SandDock.DockSituation.Document Then
                    If Window.TabText = tabText Then
                        CurrentVessel = Window
                        ' Val turns non-numeric text into 0, so a blank course or speed reads as
                        ' zero.
                        info.Course = Val(CurrentVessel.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(9372)).Text)
                        info.Speed = Val(CurrentVessel.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(9392)).Text)
                        info.Latitude = CurrentVessel.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(6458)).Text
                        info.Longitude = CurrentVessel.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(6386)).Text
                        Exit For
                    End If
                End If
            Next
        Catch ex As Exception
        End Try
        Return info
    End Function

    Private Sub HandleVesselLoad(ByVal sender As Object, ByVal e As EventArgs)
        ' The IMO number must be numeric and exactly seven characters long. Otherwise a message is
        ' shown, a method is invoked by name on the sender, and nothing is loaded.
        If Not IsNumeric(Me.txtIMO.Text) Or Not (Len(Me.txtIMO.Text) = 7) Then
            MessageBox.Show(Localization.ColumnNames.GetString(5152))
            CallByName(sender, Localization.ColumnNames.GetString(5244), CallType.Method)
            Exit Sub
        End If

        ' The tab text decides whether a single target is initialized or the vessel targets are
        ' loaded.
        If Me.TabText <> Localization.ColumnNames.GetString(4878) Then
            InitializeTarget()
        Else
            LoadVesselTargets()
        End If
        Me.Refresh()
    End Sub

    Private Sub OnRefreshRequested(ByVal sender As Object, ByVal e As EventArgs)
        Me.Refresh()
    End Sub

#End Region
End Class
