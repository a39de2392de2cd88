' Event handlers for a GPS simulation document tab. Stopping halts three timers and re-enables the
' start controls. The altitude handler runs a countdown state machine that moves the main form's
' altitude control: Climb, then Level, then Decent, each phase taking one off its own seconds
' control per call. After descent it returns to Climb only when looping is checked. Two handlers
' keep the left and right lock checkboxes from both being checked.
Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Public Sub btnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        PositionUpdateTimer.Stop()
        timerGPS.Stop()
        AltitudeSimulationTimer.Stop()
        btnStop.Enabled = False
        btnStart.Enabled = True
        GroupBox2.Enabled = True
        ' Stores _itemCount under this tab's TabText once every timer has stopped.
        SetSettingValue(_itemCount, TabText)
    End Sub

    Private Sub UpdateDistanceDisplay(ByVal e As Object, ByVal o As System.EventArgs)
        ' The interval is given in seconds and converted to milliseconds (1.5 becomes 1500); zero
        ' or less stops the timer instead, since a timer interval must be positive.
        If tbInterval.Value > 0.0 Then
            timerGPS.Interval = CInt(tbInterval.Value * 1000)
        Else
            timerGPS.Stop()
        End If
    End Sub

    Private Sub OnIdleTick(ByVal e As Object, ByVal o As System.EventArgs)
    End Sub

    Private Sub UncheckPairedFirst(ByVal e As Object, ByVal o As System.EventArgs)
        If chkLockLeft.Checked Then
            chkLockRight.Checked = False
        End If
    End Sub

    Private Sub UncheckPairedSecond(ByVal e As Object, ByVal o As System.EventArgs)
        If chkLockRight.Checked Then
            chkLockLeft.Checked = False
        End If
    End Sub

    Private Sub RefreshStatusOnEvent(ByVal e As Object, ByVal o As System.EventArgs)
        Me.Refresh()
    End Sub

    Private Sub OpenDocumentWindow(ByVal e As Object, ByVal o As System.EventArgs)
        Me.Open(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub ShowDocumentTab(ByVal e As Object, ByVal o As System.EventArgs)
        Me.Show()
    End Sub

    Private Sub RunAltitudeAdjustment(ByVal e As Object, ByVal o As System.EventArgs)
        Dim navTick As Decimal
        Dim tY As Decimal

        ' Per-minute rates become per-tick steps rounded to two decimals, so 100 m/min gives 1.67.
        tY = CDec(FormatNumber(udAltIncreaseMetersMinute.Value / 60, 2))
        navTick = CDec(FormatNumber(udAltDecreaseMetersMinute.Value / 60, 2))

        Select Case _altitudeState
            Case altState.Climb
                If udAltIncreaseSeconds.Value > 0 Then
                    My.Forms.frmMain.udAltitudeControl.Value += tY
                    udAltIncreaseSeconds.Value -= 1
                Else
                    ' The tick that switches phase changes neither altitude nor counters.
                    _altitudeState = altState.Level
                End If
            Case altState.Decent
                If udAltDecreaseSeconds.Value > 0 Then
                    My.Forms.frmMain.udAltitudeControl.Value -= navTick
                    udAltDecreaseSeconds.Value -= 1
                Else
                    ' Without looping, the state stays Decent with a zero counter, so later ticks
                    ' do nothing.
                    If chkAltLoop.Checked Then
                        _altitudeState = altState.Climb
                        ' The counters are refilled from _altitudeStep, _altitudeValue and
                        ' _climbStep respectively.
                        udAltIncreaseSeconds.Value = _altitudeStep
                        udAltDecreaseSeconds.Value = _altitudeValue
                        udAltLevelSeconds.Value = _climbStep
                    End If
                End If
            Case altState.Level
                If udAltLevelSeconds.Value > 0 Then
                    udAltLevelSeconds.Value -= 1
                Else
                    _altitudeState = altState.Decent
                End If
        End Select
    End Sub

End Class
