' Moves a simulated Class B vessel along a stored route one step at a time. It reads speed, course
' and position from the form, projects the next position, and snaps to any waypoint it would
' overrun before turning towards the following one. Waypoints come from BridgeUtilities.RouteTable
' filtered by _routeNumber, and progress along them is kept in _routeIndex between calls. Passing
' the last waypoint stops the message, position and radar timers and re-enables Start.
Option Strict Off
Imports TD.SandDock
Imports AisInstrumentData

Partial Public Class AIS_ClassB_Vessel
    Inherits UserTabbedDocument

#Region " Global declarations "
    ''' <summary>
    ''' Route key used to build the row filter over RouteTable; together with _routeIndex it fixes
    ''' which waypoint is targeted.
    ''' </summary>
    Private _routeNumber As String
#End Region


    Private Sub UpdateRouteTargets()
        Dim lat, lon As Decimal
        Dim newPos As BridgeUtilities.DecimalPair
        Dim currentPos, nextPos, projectedPos As CourseAndDistance.DecPos
        Dim posText, prevLat, prevLon As String
        Dim dToNextPoint, cToNextPoint As Decimal
        Dim filter As String
        Dim dr() As dsTargets.dtRouteRow
        Dim projectedLeg As CourseAndDistance
        Dim prevPos As CourseAndDistance.DecPos

        ' Speed is held in nautical units: in kilometre mode the entered value is divided by
        ' 1.852, so 18.52 becomes 10.
        If CBool(ClassBVesselGeneralSettingsRow.rbNauticalMiles) Then
            Speed = CSng(CDbl(Replace(tbSOG.Text, "", "")))
        Else
            Speed = CSng(CDbl(Replace(tbSOG.Text, "", "")) / 1.852)
        End If
        Course = CSng(CDbl(tbCOG.Text))
        lat = CDec(DegreesInputBox1.Text)
        lon = CDec(DegreesInputBox2.Text)
        ' Longitude is negated going into BuildPosition and negated again whenever it is read back
        ' out, so the form keeps its own sign convention.
        newPos = BuildPosition(lat, lon * -1, CDec(Course), CDec(Speed), 0D)

        filter = "" & _routeNumber & ""
        dr = CType(BridgeUtilities.RouteTable.Select(filter), dsTargets.dtRouteRow())
        ' At least two waypoints are needed; with fewer the position is left unchanged.
        If dr.Length < 2 Then Exit Sub

        currentPos.DecLat = CDec(DegreesInputBox1.Text)
        currentPos.DecLon = CDec(DegreesInputBox2.Text)
        ' For the first waypoint the previous one wraps to the last row, treating the route as a
        ' loop.
        If _routeIndex = 0 Then
            prevLat = dr(dr.Length - 1).Latitude
            prevLon = dr(dr.Length - 1).Longitude
        Else
            prevLat = dr(_routeIndex - 1).Latitude
            prevLon = dr(_routeIndex - 1).Longitude
        End If
        prevPos.DecLat = CDec(prevLat)
        prevPos.DecLon = CDec(prevLon)
        nextPos.DecLat = CDec(dr(_routeIndex).Latitude)
        nextPos.DecLon = CDec(dr(_routeIndex).Longitude)

        Dim latLonDistance As New CourseAndDistance(currentPos, nextPos)
        dToNextPoint = latLonDistance.Distance
        cToNextPoint = latLonDistance.Course

        posText = CStr(newPos.FirstValue)
        projectedPos.DecLat = CDec(posText)
        posText = CStr(newPos.SecondValue * -1)
        projectedPos.DecLon = CDec(posText)
        ' The length of this projected step is the distance covered on this call, and it is
        ' compared with the distance left to the waypoint.
        projectedLeg = New CourseAndDistance(currentPos, projectedPos)

        'The next point is reached within this step: move onto it and head for the following one
        If dToNextPoint < projectedLeg.Distance Then
            newPos.FirstValue = nextPos.DecLat
            newPos.SecondValue = nextPos.DecLon * -1
            _routeIndex += 1
            ' After the final waypoint, every simulation timer stops and the vessel stays on that
            ' waypoint.
            If dr.Length <= _routeIndex Then
                timerMessage18.Stop()
                timerMessage19.Stop()
                timerMessage24.Stop()
                PositionUpdateTimer.Stop()
                timerMessage14.Stop()
                timerRadar.Stop()
                btnStart.Enabled = True
                btnStop.Enabled = False
            Else
                nextPos.DecLat = CDec(dr(_routeIndex).Latitude)
                nextPos.DecLon = CDec(dr(_routeIndex).Longitude)
                ' The waypoint is written to the boxes first so the new course and distance are
                ' measured from it.
                DegreesInputBox1.Text = CStr(newPos.FirstValue)
                DegreesInputBox2.Text = CStr(newPos.SecondValue * -1)
                currentPos.DecLat = CDec(DegreesInputBox1.Text)
                currentPos.DecLon = CDec(DegreesInputBox2.Text)
                Dim latLonDistance1 As New CourseAndDistance(currentPos, nextPos)
                dToNextPoint = latLonDistance1.Distance
                cToNextPoint = latLonDistance1.Course
            End If
        End If

        ' Course to the next waypoint becomes both COG and heading, so the vessel steers straight
        ' at it.
        _aisSentence = CStr(cToNextPoint)
        If CBool(ClassBVesselGeneralSettingsRow.rbNauticalMiles) Then
            _distanceText = Replace(Format(dToNextPoint, ""), "", "")
        Else
            ' Distance is reported back in kilometres in that mode, so 10 nautical miles shows as
            ' 18.52.
            _distanceText = Replace(Format(CDbl(dToNextPoint) * 1.852, ""), "", "")
        End If
        tbCOG.Text = _aisSentence
        tbHDG.Text = _aisSentence
        DegreesInputBox1.Text = CStr(newPos.FirstValue)
        DegreesInputBox2.Text = CStr(newPos.SecondValue * -1)
    End Sub


    ''' <summary>
    ''' Searches the dock controls for a document tab whose title equals Param and copies values
    ''' from its nested controls into a DockSnapshot. If no tab matches or a read throws, the
    ''' snapshot is returned as filled so far.
    ''' </summary>
    Private Function FindDockControl(ByVal Param As String) As Object
        Dim cp As DockControl
        Dim i As Integer
        Dim found As DockControl
        Dim p As New DockSnapshot
        Try
            Dim pames() As DockControl = frmMain.SandDockManager1.GetDockControls
            i = 0
            While i < pames.Length
                cp = pames(i)
                If cp.DockSituation = DockSituation.Document AndAlso cp.Text = Param Then
                    found = cp
                    p.FirstValue = CDec(found.Controls("").Controls("").Text)
                    p.SecondValue = CDec(found.Controls("").Controls("").Text)
                    p.FirstText = found.Controls("").Controls("").Text
                    p.SecondText = found.Controls("").Controls("").Text
                    Exit While
                End If
                i += 1
            End While
        Catch ex As Exception
        End Try
        Return p
    End Function

    Private Sub OnVesselLoad(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A titled tab applies every target row, an untitled one only a single row, before
        ' repainting.
        If Me.Text <> "" Then
            ApplyAllTargetRows()
        Else
            ApplyTargetRow()
        End If
        Me.Refresh()
    End Sub

    Private Sub OnVesselClosed(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub


End Class
