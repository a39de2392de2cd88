Imports AisInstrumentData

Partial Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

#Region "Methods"

    Private Sub RefreshPositionDisplay(sender As Object, e As EventArgs)
        PositionUpdateTimerInterval = 1000

        If BridgeUtilities.GeneralSource.Rows.Count > 0 Then
            m_GeneralSettingsRow = CType(BridgeUtilities.GeneralSource.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If

        ' A missing value is stored in the settings row as CStr(False), so CBool below reads it as
        ' off and later reads see the same default.
        If m_GeneralSettingsRow.AltitudeSimulation Is Nothing Then
            m_GeneralSettingsRow.AltitudeSimulation = CStr(False)
        End If

        ' The taller panel makes room for the altitude group shown only when altitude simulation
        ' is on.
        If CBool(m_GeneralSettingsRow.AltitudeSimulation) Then
            Me.Height = 500
            grpAltitudeSimulation.Visible = True
        Else
            grpAltitudeSimulation.Visible = False
            Me.Height = 400
        End If

        lblScenarioRoute.Text = ""

        DegreesInputBox1.Mask = Localization.ColumnNames.GetString(6422)
        DegreesInputBox2.Mask = Localization.ColumnNames.GetString(8010)
        DegreesInputBox1.Text = Localization.ColumnNames.GetString(8048)
        DegreesInputBox2.Text = Localization.ColumnNames.GetString(8082)

        Dim initLatitude As Decimal = BridgeUtilities.LatitudeToDecimal(m_GeneralSettingsRow.InitLatPos)
        Dim initLongitude As Decimal = BridgeUtilities.LongitudeToDecimal(m_GeneralSettingsRow.InitLonPos)
        Dim initRange As Decimal = CDec(CDbl(m_GeneralSettingsRow.InitRange))
        ' A stored range below 1, such as 0 or 0.5, is replaced with 10 before the random start
        ' position is built.
        If initRange < 1 Then
            initRange = 10
        End If
        ' The start position is placed at random within initRange of the stored initial latitude
        ' and longitude.
        Dim position As BridgeUtilities.DecimalPair = BridgeUtilities.BuildDecimalRange(initLatitude, initLongitude, initRange)

        DegreesInputBox1.Text = BridgeUtilities.DecimalToLatitude(position.FirstValue)
        DegreesInputBox2.Text = BridgeUtilities.DecimalToLongitude(position.SecondValue)

        tbCourse.Text = Localization.ColumnNames.GetString(8184)
        tbAltitude.Text = Localization.ColumnNames.GetString(8184)
        tbVelocity.Text = Localization.ColumnNames.GetString(20412)

        LoadGpsRows()

        udMagVar.Value = CDec(m_GeneralSettingsRow.MagVar)
        If CBool(m_GeneralSettingsRow.MagVarEast) Then
            lblEastWest.Text = Localization.ColumnNames.GetString(18084)
        Else
            lblEastWest.Text = Localization.ColumnNames.GetString(17410)
        End If

        udUtcOffset.Value = CDec(m_GeneralSettingsRow.UTCOffset)

        ' LoadGpsRows may set a route; with none, Normal mode is forced, otherwise Auto is chosen
        ' unless Auto or Navigate is already checked.
        If lblScenarioRoute.Text = "" Then
            rbNormal.Checked = True
        ElseIf Not rbAuto.Checked And Not rbNavigate.Checked Then
            rbAuto.Checked = True
        End If

        DateTimePicker1.Value = DateTime.UtcNow

        ' Runs after the mode is settled above, so the enabled state matches the final radio
        ' choice.
        If rbNormal.Checked Then
            Frame4.Enabled = False
        Else
            Frame4.Enabled = True
        End If

        If rbNavigate.Checked Then
            chkXte.Enabled = True
            chkRmb.Enabled = True
            cboXte.Enabled = True
            cboRmb.Enabled = True
        Else
            chkXte.Enabled = False
            chkRmb.Enabled = False
            cboXte.Enabled = False
            cboRmb.Enabled = False
        End If

        If rbAuto.Checked Then
            tbCourse.Enabled = False
        Else
            tbCourse.Enabled = True
        End If

        ' Each refresh also returns the main form's rudder controls to zero.
        My.Forms.frmMain.RudderTrackBar2.Value = 0
        My.Forms.frmMain.udRudder.Value = 0
    End Sub

    Private Sub SaveGpsRowsFromControls()
        Dim found As Boolean
        Dim row As dsInstruments.GpsRow

        found = False
        For Each row In BridgeUtilities.GpsTable.Rows
            If row.GPSID = Me.TabText Then
                found = True
                Exit For
            End If
        Next

        ' Adding the row when no match exists means the write loop below always finds a row whose
        ' GPSID equals TabText.
        If Not found Then
            row = CType(BridgeUtilities.GpsTable.NewRow(), dsInstruments.GpsRow)
            row.GPSID = Me.TabText
            BridgeUtilities.GpsTable.Rows.Add(row)
        End If

        Try
            For Each row In BridgeUtilities.GpsTable.Rows
                If row.GPSID = Me.TabText Then
                    row.GPSID = Me.TabText
                    row.Description = txtDescription.Text
                    row.Latitude = DegreesInputBox1.Text
                    row.Longitude = DegreesInputBox2.Text
                    row.Course = tbCourse.Text
                    row.Velocity = tbVelocity.Text
                    row.Altitude = tbAltitude.Text
                    ' CStr of a Date uses the current culture's format, so the saved text depends
                    ' on the machine's regional settings.
                    row.DateTimePicker2 = CStr(DateTimePicker2.Value)
                    row.DateTimePicker1 = CStr(DateTimePicker1.Value)
                    row.UTCOffset = CStr(udUtcOffset.Value)
                    row.MagVar = CStr(udMagVar.Value)
                    row.EastWest = lblEastWest.Text
                    row.PDOP = CStr(tbPdop.Value)
                    row.HDOP = CStr(tbHdop.Value)
                    row.VDOP = CStr(vdopSpin.Value)
                    row.Height = CStr(tbHeight.Value)
                    row.Satellites = CStr(tbSats.Value)
                    row.Fix0 = rbFix0.Checked
                    row.Fix1 = rbFix1.Checked
                    row.Fix2 = CStr(rbFix2.Checked)
                    row.NormalMode = rbNormal.Checked
                    row.AutoMode = rbAuto.Checked
                    row.NavigateMode = rbNavigate.Checked
                    row.GPS = cboGps.Text
                    row.WAAS = cboWaas.Text
                    row.Bearing = tbBearing.Text
                    row.Distance = tbDistance.Text
                    row.XTE = tbXte.Text
                    row.Steer = tbSteer.Text
                    row.Interval = CStr(tbInterval.Value)
                    row.PosUpdate = CStr(udPosUpdate.Value)
                    row.GLLCheck = chkGll.Checked
                    row.RMCCheck = chkRmc.Checked
                    row.VTGCheck = chkVtg.Checked
                    row.ZDACheck = chkZda.Checked
                    row.GGACheck = chkGga.Checked
                    row.GSACheck = chkGsa.Checked
                    row.GSVCheck = CStr(chkGsv.Checked)
                    row.XTECheck = chkXte.Checked
                    row.RMBCheck = chkRmb.Checked
                    row.DTMCheck = chkDtm.Checked
                    row.ChecksumCheck = chkChecksum.Checked
                    ' SelectedIndex is -1 when no item is selected, and that value is stored as
                    ' is.
                    row.GLLMode = cboGll.SelectedIndex
                    row.RMCMode = cboRmc.SelectedIndex
                    row.VTGMode = cboVtg.SelectedIndex
                    row.GGAMode = cboGga.SelectedIndex
                    row.XTEMode = cboXte.SelectedIndex
                    row.RMBMode = cboRmb.SelectedIndex
                    row.Status = cboStatus.SelectedIndex
                    row.ScenarioRoute = lblScenarioRoute.Text
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        ' Runs only after the row holds the panel's values.
        RunStartup()
    End Sub

#End Region

End Class
