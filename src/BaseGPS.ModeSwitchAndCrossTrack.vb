' Radio-button handlers enable Frame4, the alternate-altitude fields and the route-load button to
' match the chosen mode and source. The send handler either clears every route and path display or
' calls LoadRoutes and then shows _pendingText. A helper computes a signed cross-track offset from
' two course-and-distance legs ending at the same point.
Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub OnModeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If rbNormal.Checked Then
            Frame4.Enabled = False
        Else
            Frame4.Enabled = True
        End If
        If rbAltProfile.Checked Then
            lblAltStart.Enabled = True
            tbAltStart.Enabled = True
            lblAltEnd.Enabled = True
            tbAltEnd.Enabled = True
            ' Entering alternate-profile mode resets the current value to 0 and reuses the main
            ' route file; leaving it blanks both fields.
            tbAltCurrent.Text = CStr(0)
            tbAltRouteFile.Text = tbRouteFile.Text
        Else
            lblAltStart.Enabled = False
            tbAltStart.Enabled = False
            lblAltEnd.Enabled = False
            tbAltEnd.Enabled = False
            tbAltCurrent.Text = ""
            tbAltRouteFile.Text = ""
        End If
    End Sub

    Private Sub OnSourceChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If rbNormal.Checked Then
            Frame4.Enabled = False
        Else
            Frame4.Enabled = True
        End If
        If rbFixedPosition.Checked Then
            ' A fixed position needs no route, so loading one is blocked.
            btnLoadRoute.Enabled = False
        Else
            btnLoadRoute.Enabled = True
        End If
    End Sub

    Private Sub OnSendClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If rbNormal.Checked Then
            tbRouteFile.Text = ""
            tbWaypointFile.Text = ""
            tbAltCurrent.Text = ""
            tbAltRouteFile.Text = ""
            lblScenarioRoute.Text = ""
            My.Forms.frmMain.ToolStripStatusLabelWPLPath.Text = ""
            lblScenarioRoute.Text = ""
        Else
            LoadRoutes()
            ' This read comes after LoadRoutes returns.
            lblScenarioRoute.Text = _pendingText
        End If
    End Sub

    Private Function ComputeCrossTrackDistance(ByVal fromPos As CourseAndDistance.DecPos, ByVal toPos As CourseAndDistance.DecPos, ByVal targetPos As CourseAndDistance.DecPos) As Double
        Dim position1 As New CourseAndDistance(fromPos, toPos)
        Dim position2 As New CourseAndDistance(targetPos, toPos)
        ' The course difference is converted from degrees to radians, and its sine times the
        ' target's distance gives the perpendicular offset: a 30° difference with distance 10
        ' gives 0.5 × 10 = 5, and the sign shows the side.
        Return Math.Sin(CDbl(position2.Course - position1.Course) * Math.PI / 180) * CDbl(position2.Distance)
    End Function

    Private Sub RefreshDisplay(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DateTimePicker1.Value = DateTimePicker2.Value
    End Sub

    Private Sub ReadInputs(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkAltLoop.Checked Then
            ' Only a checked chkAltLoop seeds these fields and sets the state to Climb.
            _altitudeStep = udAltIncreaseSeconds.Value
            _altitudeValue = udAltDecreaseSeconds.Value
            _climbStep = udAltLevelSeconds.Value
            _altitudeState = altState.Climb
        End If
    End Sub
End Class
