' Loads a GPS instrument tab from the first general-settings row and saves the tab's controls back
' into the shared GPS table. RefreshPositionDisplay takes handler arguments so it can be wired to
' an event. It sets the timer interval, sizes the form for altitude simulation and seeds a start
' position from the stored initial position and range. It then calls LoadGpsRows and enables
' controls to match the chosen mode. SaveGpsRowsFromControls finds or creates the row whose ID
' equals TabText, copies the controls into it and calls RunStartup.
Imports AisInstrumentData

Partial Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

#Region "Methods"

    Private Sub RefreshPositionDisplay(sender As Object, e As EventArgs)
        PositionUpdateTimerInterval = 1000

        ' When the settings table is empty, m_GeneralSettingsRow keeps its earlier value, so every
        ' later read needs it to have been set before.
        If BridgeUtilities.GeneralSettingsTable.Rows.Count > 0 Then
            m_GeneralSettingsRow = CType(BridgeUtilities.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If

        ' A missing altitude flag is written back into the shared settings row as the text of
        ' False, so CBool below can parse it and the altitude group starts hidden.
        If m_GeneralSettingsRow.chkAltitudeSim Is Nothing Then
            m_GeneralSettingsRow.chkAltitudeSim = CStr(False)
        End If

        ' The form is 500 high with the altitude group shown and 400 without it.
        If CBool(m_GeneralSettingsRow.chkAltitudeSim) Then
            Me.Height = 500
            grpAltitudeSimulation.Visible = True
        Else
            grpAltitudeSimulation.Visible = False
            Me.Height = 400
        End If

        ' Cleared before LoadGpsRows, so the mode check further down sees route text only if
        ' loading supplied it.
        lblScenarioRoute.Text = ""

        ' Masks and placeholder text are set first; the computed start position then replaces the
        ' text.
        DegreesInputBox1.Mask = Localization.ColumnNames.GetString(6422)
        DegreesInputBox2.Mask = Localization.ColumnNames.GetString(8010)
        DegreesInputBox1.Text = Localization.ColumnNames.GetString(8048)
        DegreesInputBox2.Text = Localization.ColumnNames.GetString(8082)

        Dim initLatitude As Decimal = BridgeUtilities.LatitudeToDecimal(m_GeneralSettingsRow.tbInitLatPos)
        Dim initLongitude As Decimal = BridgeUtilities.LongitudeToDecimal(m_GeneralSettingsRow.tbInitLonPos)
        Dim initRange As Decimal = CDec(Val(m_GeneralSettingsRow.udInitRange))
        ' A stored range below 1, such as 0, 0.5 or none at all, is replaced with 10 before the
        ' random start position is built.
        If initRange < 1 Then
            initRange = 10
        End If
        Dim position As BridgeUtilities.DecimalPair = BridgeUtilities.BuildDecimalRange(initLatitude, initLongitude, initRange)

        DegreesInputBox1.Text = BridgeUtilities.DecimalToLatitude(position.FirstValue)
        DegreesInputBox2.Text = BridgeUtilities.DecimalToLongitude(position.SecondValue)

        tbCourse.Text = Localization.ColumnNames.GetString(8184)
        tbAltitude.Text = Localization.ColumnNames.GetString(8184)
        tbVelocity.Text = Localization.ColumnNames.GetString(20412)

        LoadGpsRows()

        udMagVar.Value = CDec(m_GeneralSettingsRow.tbMagVar)
        ' The east flag is stored as text, so CBool needs "True" or "False".
        If CBool(m_GeneralSettingsRow.rbMagVarEast) Then
            lblEastWest.Text = Localization.ColumnNames.GetString(18084)
        Else
            lblEastWest.Text = Localization.ColumnNames.GetString(17410)
        End If

        udUtcOffset.Value = CDec(m_GeneralSettingsRow.tbUTCoffset)

        ' With no route the mode is Normal; with a route and neither Auto nor Navigate checked it
        ' becomes Auto; otherwise the current mode is kept.
        If lblScenarioRoute.Text = "" Then
            rbNormal.Checked = True
        ElseIf Not rbAuto.Checked And Not rbNavigate.Checked Then
            rbAuto.Checked = True
        End If

        DateTimePicker1.Value = DateTime.UtcNow

        ' The frame is enabled only outside Normal mode, the XTE and RMB controls only in Navigate
        ' mode, and the course box is disabled in Auto mode.
        If rbNormal.Checked Then
            Frame4.Enabled = False
        Else
            Frame4.Enabled = True
        End If

        If rbNavigate.Checked Then
            chkXte.Enabled = True
            chkRmb.Enabled = True
            cmbXTEmode.Enabled = True
            cmbRMBmode.Enabled = True
        Else
            chkXte.Enabled = False
            chkRmb.Enabled = False
            cmbXTEmode.Enabled = False
            cmbRMBmode.Enabled = False
        End If

        If rbAuto.Checked Then
            tbCourse.Enabled = False
        Else
            tbCourse.Enabled = True
        End If

        ' Every refresh centres the rudder on the main form.
        My.Forms.frmMain.trbRudder.Value = 0
        My.Forms.frmMain.udRudderControl.Value = 0
    End Sub

    Private Sub SaveGpsRowsFromControls()
        Dim found As Boolean
        Dim row As dsInstruments.GpsRow

        found = False
        ' This loop only checks whether a row for this tab exists.
        For Each row In BridgeUtilities.GpsTable.Rows
            If row.ID = Me.TabText Then
                found = True
                Exit For
            End If
        Next

        ' A new row carries only its ID, so the copy loop below finds it.
        If Not found Then
            row = CType(BridgeUtilities.GpsTable.NewRow(), dsInstruments.GpsRow)
            row.ID = Me.TabText
            BridgeUtilities.GpsTable.Rows.Add(row)
        End If

        ' Only the first row whose ID matches is written. An exception leaves that row partly
        ' updated, is not reported, and RunStartup still runs.
        Try
            For Each row In BridgeUtilities.GpsTable.Rows
                If row.ID = Me.TabText Then
                    row.ID = Me.TabText
                    row.Description = tbDesc.Text
                    row.DegreesInputBox1 = DegreesInputBox1.Text
                    row.DegreesInputBox2 = DegreesInputBox2.Text
                    row.tbCourse = tbCourse.Text
                    row.tbVelocity = tbVelocity.Text
                    row.tbAltitude = tbAltitude.Text
                    ' CStr formats the dates with the current culture.
                    row.DateTimePicker2 = CStr(DateTimePicker2.Value)
                    row.DateTimePicker1 = CStr(DateTimePicker1.Value)
                    row.udUTCOffset = CStr(udUtcOffset.Value)
                    row.tbMagVar = CStr(udMagVar.Value)
                    row.lblEW = lblEastWest.Text
                    row.udPosUpdate = CStr(udPosUpdate.Value)
                    row.GllEnabled = chkGll.Checked
                    row.RmcEnabled = chkRmc.Checked
                    row.VtgEnabled = chkVtg.Checked
                    row.ZdaEnabled = chkZda.Checked
                    row.GgaEnabled = chkGga.Checked
                    row.GsaEnabled = chkGsa.Checked
                    ' GSV is stored as text, unlike the other sentence flags, which are stored as
                    ' booleans.
                    row.GsvEnabled = CStr(chkGsv.Checked)
                    row.XteEnabled = chkXte.Checked
                    row.RmbEnabled = chkRmb.Checked
                    row.DtmEnabled = chkDtm.Checked
                    row.chkCheckSum = chkChecksum.Checked
                    ' SelectedIndex is -1 when a combo box has nothing selected.
                    row.cmbGLLmode = cmbGLLmode.SelectedIndex
                    row.cmbRMCmode = cmbRMCmode.SelectedIndex
                    row.cmbVTGmode = cmbVTGmode.SelectedIndex
                    row.cmbGGAmode = cmbGGAmode.SelectedIndex
                    row.cmbXTEmode = cmbXTEmode.SelectedIndex
                    row.cmbRMBmode = cmbRMBmode.SelectedIndex
                    row.cmbStatus = cmbStatus.SelectedIndex
                    row.lblScenarioRoute = lblScenarioRoute.Text
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        ' Runs after every save, whether or not copying succeeded.
        RunStartup()
    End Sub

#End Region

End Class
