' Advances a vessel's simulated position by dead reckoning and ties this document to other open
' documents in the main form's dock manager. ComputePosition takes latitude and longitude in
' minutes of arc, a course in degrees and a speed per hour, and returns the moved pair. Each call
' resets the shared _lastPositionUpdate2 timestamp, which the next call measures from. The
' handlers keep the sync option from being on here while another matching document has it on. They
' also rebuild the list of link candidates, then copy identity and position text from the chosen
' document into this form's fields.
Imports System.Math
Imports BitStreamClassLibrary
Imports System.Text
Imports System.Security.Cryptography
Imports AisInstrumentData

Partial Public Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Latitude and longitude arrive and leave as total minutes of arc, so 3000 means 50 degrees.
    ''' The distance run is treated as minutes of arc, which is why it is divided by 60 before it is
    ''' added to a position held in degrees.
    ''' </summary>
    Private Function ComputePosition(ByVal latitude As Decimal, ByVal longitude As Decimal, ByVal course As Decimal, ByVal speed As Decimal) As BridgeUtilities.DecimalPair
        Dim result As BridgeUtilities.DecimalPair
        Dim halfCircle As Long
        Dim latDegrees, latMinutes, totalMinutes, latFraction, startLatitude As Double
        Dim lonDegrees, lonMinutes, lonFraction, startLongitude As Double
        Dim courseAngle, courseDegrees, newLongitude, distance, elapsedSeconds As Double
        Dim degreesPerRadian, newLatitude, newLatitudeAngle, startLatitudeAngle, wholeDegrees, minutes As Double

        ' Each coordinate is split into whole degrees and leftover minutes, then rejoined as
        ' decimal degrees; the correction line adds back anything lost in the split.
        latDegrees = CDbl(Fix(latitude / 60 / 1))
        latMinutes = CDbl((latitude / 1) Mod 60)
        totalMinutes = (latDegrees * 60 + latMinutes) * 1
        latMinutes += (CDbl(latitude) - totalMinutes) / 1
        latFraction = latMinutes / 60
        startLatitude = latDegrees + latFraction

        lonDegrees = CDbl(Fix(longitude / 60 / 1))
        lonMinutes = CDbl((longitude / 1) Mod 60)
        totalMinutes = (lonDegrees * 60 + lonMinutes) * 1
        lonMinutes += (CDbl(longitude) - totalMinutes) / 1
        lonFraction = lonMinutes / 60
        startLongitude = lonDegrees + lonFraction

        ' A nonzero time step gives a fixed interval from the timer setting; otherwise the real
        ' seconds since the previous call are used.
        If TimeStepNumericUpDown.Value <> 0 Then
            elapsedSeconds = PositionUpdateTimerInterval / 1000
        Else
            elapsedSeconds = DateDiff(Microsoft.VisualBasic.DateInterval.Second, _lastPositionUpdate2, Now, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
        End If
        _lastPositionUpdate2 = Now

        ' Speed is per hour, so 12 over 60 seconds gives 12 / 3600 * 60 = 0.2, which moves
        ' latitude 0.2 minutes on course 0.
        distance = CDbl(speed / 3600) * elapsedSeconds
        courseAngle = CDbl(course)
        courseDegrees = courseAngle

        ' Due east or west cannot use the Mercator branch, because tan of the course is unbounded
        ' there while the latitude does not change. The longitude change is instead scaled by 1 /
        ' cos(latitude) for the parallel being sailed.
        If courseDegrees = 90 OrElse courseDegrees = 270 Then
            latitude = CDec((latDegrees * 60 + latMinutes) * 1)
            degreesPerRadian = 57.29577951
            startLatitude /= degreesPerRadian
            courseAngle /= degreesPerRadian
            newLongitude = startLongitude - distance * Sin(courseAngle) / (60 * Cos(startLatitude))
            wholeDegrees = Fix(newLongitude)
            minutes = (newLongitude - wholeDegrees) * 60
            longitude = CDec((wholeDegrees * 60 + minutes) * 1)
        Else
            degreesPerRadian = 57.29577951
            courseAngle /= degreesPerRadian
            ' Rhumb-line step: latitude moves by the north component of the distance. The
            ' longitude change is tan(course) times the difference of ln tan(45 + latitude / 2) at
            ' the two latitudes, converted from radians to degrees.
            newLatitude = distance * Cos(courseAngle) / 60 + startLatitude
            newLatitudeAngle = 45 + newLatitude / 2
            newLatitudeAngle /= degreesPerRadian
            wholeDegrees = Fix(newLatitude)
            minutes = (newLatitude - wholeDegrees) * 60
            latitude = CDec((wholeDegrees * 60 + minutes) * 1)
            startLatitudeAngle = 45 + startLatitude / 2
            startLatitudeAngle /= degreesPerRadian
            newLongitude = startLongitude - degreesPerRadian * Tan(courseAngle) * Log(Tan(newLatitudeAngle) / Tan(startLatitudeAngle))
            courseAngle *= degreesPerRadian
            ' On north or south courses, tan of the course is only near zero in floating point, so
            ' the starting longitude is kept unchanged.
            If courseDegrees = 180 OrElse courseDegrees = 360 Then
                longitude = CDec((lonDegrees * 60 + lonMinutes) * 1)
            Else
                wholeDegrees = Fix(newLongitude)
                minutes = (newLongitude - wholeDegrees) * 60
                longitude = CDec((wholeDegrees * 60 + minutes) * 1)
            End If
        End If

        ' Brings longitude back into the range of plus or minus 180 degrees (10800 minutes) by a
        ' full turn of 21600. For example, 10850 becomes -10750.
        If longitude < -10800 Then
            halfCircle = 10800
            longitude = longitude + halfCircle + 10800
        End If
        If longitude > 10800 Then
            halfCircle = 10800
            longitude = longitude - halfCircle - 10800
        End If

        result.FirstValue = latitude
        result.SecondValue = longitude
        Return result
    End Function

    Private Sub OnTabSelected(ByVal sender As Object, ByVal e As System.EventArgs)
        SyncDocumentTabs()
    End Sub

    Private Sub SyncDocumentTabs()
        ' When another matching document already has its option checked, this document's sync box
        ' is turned off and the user is told which document holds it. A document whose nested
        ' controls are missing or of another type is skipped silently by the empty Catch.
        If Not SyncTabsCheckBox.Checked Then Exit Sub

        For Each document As TD.SandDock.TabbedDocument In My.Forms.frmMain.SandDockManager1.GetDockControls(TD.SandDock.DockSituation.Document)
            If document Is Me Then Continue For
            If document.Tag <> Localization.ColumnNames.GetString(7988) Then Continue For

            Try
                If CType(document.Controls(Localization.ColumnNames.GetString(174)).Controls(Localization.ColumnNames.GetString(246)).Controls(Localization.ColumnNames.GetString(794)).Controls(Localization.ColumnNames.GetString(894)), CheckBox).Checked Then
                    MessageBox.Show(Localization.ColumnNames.GetString(8960) & document.Text & Localization.ColumnNames.GetString(9162), Localization.ColumnNames.GetString(9228))
                    SyncTabsCheckBox.Checked = False
                    Exit Sub
                End If
            Catch ex As Exception
            End Try
        Next
    End Sub

    Private Sub OnDocumentActivated2(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The candidate list is rebuilt only when the shared dirty flag is set. Linking is
        ' switched off if it was requested but no document qualifies, and the combo box is enabled
        ' only while linking is on.
        If BridgeUtilities.IsDirty Then
            ClearDockControls()
            If LinkTargetCheckBox.Checked Then
                If LinkTargetComboBox.Items.Count < 1 Then
                    MessageBox.Show(Localization.ColumnNames.GetString(9254) & Me.Text)
                    LinkTargetCheckBox.Checked = False
                End If
            End If
        End If
        LinkTargetComboBox.Enabled = LinkTargetCheckBox.Checked
    End Sub

    ''' <summary>
    ''' Fills the combo box with the titles of document tabs whose tag matches. The text is reset to
    ''' the first item after every add, so the first match found ends up selected.
    ''' </summary>
    Private Function ClearDockControls() As Boolean
        LinkTargetComboBox.Items.Clear()

        For Each dockControl As TD.SandDock.DockControl In My.Forms.frmMain.SandDockManager1.GetDockControls()
            If dockControl.DockSituation = TD.SandDock.DockSituation.Document Then
                If dockControl.Tag = Localization.ColumnNames.GetString(9362) Then
                    LinkTargetComboBox.Items.Add(dockControl.Text)
                    LinkTargetComboBox.Text = CStr(LinkTargetComboBox.Items(0))
                End If
            End If
        Next
    End Function

    Private Sub OnDockStateChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        UpdateDockState()
    End Sub

    Private Sub UpdateDockState()
        Dim linked As Boolean = False
        Dim targetDock As TD.SandDock.DockControl

        ' Linking stays on only when the combo box text names a listed document that is still
        ' open. Otherwise the final assignment clears the checkbox. On a match, that document's
        ' id, name and position text are copied here, and the id is also used as the reference id.
        If LinkTargetCheckBox.Checked Then
            If LinkTargetComboBox.Items.Contains(LinkTargetComboBox.Text) Then
                For Each dockControl As TD.SandDock.DockControl In My.Forms.frmMain.SandDockManager1.GetDockControls()
                    If dockControl.DockSituation = TD.SandDock.DockSituation.Document AndAlso dockControl.Tag = Localization.ColumnNames.GetString(9362) Then
                        linked = False
                        If dockControl.Text = LinkTargetComboBox.Text Then
                            targetDock = dockControl
                            TargetIdTextBox.Text = targetDock.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(9372)).Text
                            ReferenceIdTextBox.Text = TargetIdTextBox.Text
                            TargetNameTextBox.Text = targetDock.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(9392)).Text
                            LatitudeMaskedTextBox.Text = targetDock.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(6458)).Text
                            LongitudeMaskedTextBox.Text = targetDock.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(6386)).Text
                            linked = True
                            Exit For
                        End If
                    End If
                Next
            End If
        End If

        LinkTargetCheckBox.Checked = linked
    End Sub

    Private Sub OnAutoHideToggled(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A manual rate can be entered only while automatic rate is off.
        If AutoRateCheckBox.Checked Then
            RateNumericUpDown.Enabled = False
        Else
            RateNumericUpDown.Enabled = True
        End If
    End Sub

    Private Sub OnRefreshTick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' CInt rounds the quotient. A control value of 10 gives 709 / 10 = 70.9, so steps is 71. A
        ' rate of 142 then sets the control to 142 / 71 = 2.
        Dim steps As Integer = CInt(709 / My.Forms.frmMain.udRudderControl.Value)
        My.Forms.frmMain.udRudderControl.Value = RateNumericUpDown.Value / steps
    End Sub

End Class
