' Fills the vessel tab's form with either default values for a new target or the values stored for
' an existing target, and works out which link the tab reads from. HandleTargetUpdate sets the
' defaults when the ID is empty, takes a number from the shared BridgeUtilities.Sequence counter,
' and then always hands the ID to UpdateTargetRows. UpdateTargetRows copies the matching
' TargetsTable row into the controls. ReadSerialData reads the name in LabelPort and picks the
' network link or a numbered serial port, then sets ReadCount, IsConnected and IsReading.
Imports System.Text
Imports System.IO.Ports
Partial Public Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Holds the shared sequence number as it was right after this tab incremented it, so each new
    ''' target tab gets its own number.
    ''' </summary>
    Private SequenceValue As Integer

    ''' <summary>
    ''' The ID e is compared with "" and passed on through CStr. An empty ID builds a new target
    ''' from the defaults, and any other ID loads a stored row. Either way, the timer is switched
    ''' off and the rows are scanned afterwards.
    ''' </summary>
    Private Sub HandleTargetUpdate(ByVal e As Object)
        Dim x As AisInstrumentData.BridgeUtilities.DecimalPair

        MaskedTextBoxLatitude.Mask = Localization.ColumnNames.GetString(6422)
        MaskedTextBoxLongitude.Mask = Localization.ColumnNames.GetString(8010)
        MaskedTextBoxLatitude.Text = Localization.ColumnNames.GetString(8048)
        MaskedTextBoxLongitude.Text = Localization.ColumnNames.GetString(8082)

        PositionUpdateTimerInterval = 1000
        If e = "" Then
            ' dr is reassigned only when the settings table has at least one row; otherwise the
            ' reads of dr below use whatever dr already held.
            If AisInstrumentData.BridgeUtilities.GeneralSettingsTable.Rows.Count > 0 Then
                dr = CType(AisInstrumentData.BridgeUtilities.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
            End If
            ' The counter is incremented before it is copied, so SequenceValue is the new value
            ' and not the one another tab already took.
            AisInstrumentData.BridgeUtilities.Sequence += 1
            SequenceValue = AisInstrumentData.BridgeUtilities.Sequence

            MaskedTextBoxLatitude.Mask = Localization.ColumnNames.GetString(6422)
            MaskedTextBoxLongitude.Mask = Localization.ColumnNames.GetString(8010)
            MaskedTextBoxLatitude.Text = Localization.ColumnNames.GetString(8048)
            MaskedTextBoxLongitude.Text = Localization.ColumnNames.GetString(8082)

            Dim initLatitude As Decimal = ToDecimalValue(dr.tbInitLatPos)
            Dim initLongitude As Decimal = ToDecimalLenient(dr.tbInitLonPos)
            ' Val turns non-numeric text into 0, so any range below 1, such as 0 or 0.5, becomes
            ' 10 before the position is checked.
            Dim initRange As Decimal = CDec(Val(dr.udInitRange))
            If initRange < 1 Then initRange = 10
            ' The returned pair sends FirstValue to the latitude box and SecondValue to the
            ' longitude box.
            x = CheckDecimalRange(initLatitude, initLongitude, initRange)

            MaskedTextBoxLatitude.Text = ConvertDecimalToObject(x.FirstValue)
            MaskedTextBoxLongitude.Text = ConvertDecimalToText(x.SecondValue)

            ' Mid is 1-based, so the MMSI takes characters 2 to 10 of the formatted current time,
            ' which is at most nine characters. The IMO number takes everything from character 2
            ' on.
            TextBoxMMSI.Text = Mid(Format(Now, Localization.ColumnNames.GetString(4822)), 2, 9)
            TextBoxCallSign.Text = Localization.ColumnNames.GetString(8118)
            TextBoxIMO.Text = Mid(Format(Now, Localization.ColumnNames.GetString(8132)), 2)
            TextBoxVesselName.Text = Localization.ColumnNames.GetString(8152)
            TextBoxDestination.Text = Localization.ColumnNames.GetString(4860)
            ' These are fixed starting values: draught 50 and dimensions A 80, B 20, C 5 and D 15.
            TextBoxDraught.Text = CStr(50)
            TextBoxDimensionA.Text = CStr(80)
            TextBoxDimensionB.Text = CStr(20)
            TextBoxDimensionC.Text = CStr(5)
            TextBoxDimensionD.Text = CStr(15)
            TextBoxCOG.Text = Localization.ColumnNames.GetString(8184)
            TextBoxHeading.Text = Localization.ColumnNames.GetString(8190)
            TextBoxSOG.Text = Localization.ColumnNames.GetString(8184)
            NumericUpDownROT.Text = Localization.ColumnNames.GetString(8184)
            ' Index 15 selects the sixteenth navigation status entry; the other lists start on
            ' their first entry.
            ComboBoxNavStatus.SelectedIndex = 15
            ComboBoxPositionAccuracy.SelectedIndex = 0
            ComboBoxPositionDevice.SelectedIndex = 0
            ComboBoxCargoType.SelectedIndex = 0
            ComboBoxShipType.SelectedIndex = 0
        End If

        PositionUpdateTimer.Enabled = False
        ' This runs for new targets too. With an empty ID, it changes the form only if a stored
        ' row has an empty ID.
        UpdateTargetRows(CStr(e))
        SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Every row is scanned without stopping, so if IDs repeat, the last matching row wins. Any
    ''' exception, such as reading a null typed column or setting an out-of-range index, is shown in
    ''' a message box and ends the copy, which leaves the form partly filled.
    ''' </summary>
    Private Sub UpdateTargetRows(ByVal e As String)
        Try
            For Each row As dsTargets.dtTargetRow In AisInstrumentData.BridgeUtilities.TargetsTable.Rows
                If row.ID = e Then
                    Me.TabText = row.ID
                    ' Mid with start 1 and length 9 keeps at most the first nine characters of the
                    ' stored MMSI.
                    TextBoxMMSI.Text = Mid(row.tbMMSI, 1, 9)

                    If row.IsLatitudeNull() Then
                        SetInitialPosition()
                    Else
                        MaskedTextBoxLatitude.Text = row.Latitude
                        MaskedTextBoxLongitude.Text = row.Longitude
                    End If

                    TextBoxCallSign.Text = row.tbCallSign
                    TextBoxIMO.Text = row.tbIMO_No
                    TextBoxVesselName.Text = row.tbName
                    TextBoxDimensionA.Text = row.tbDim_A
                    TextBoxDimensionB.Text = row.tbDim_B
                    TextBoxDimensionC.Text = row.tbDim_C
                    TextBoxDimensionD.Text = row.tbDim_D

                    ' A dimension that is empty or equal to the 8184 text is replaced by that
                    ' field's own default string.
                    If TextBoxDimensionA.Text = "" Or TextBoxDimensionA.Text = Localization.ColumnNames.GetString(8184) Then TextBoxDimensionA.Text = Localization.ColumnNames.GetString(8200)
                    If TextBoxDimensionB.Text = "" Or TextBoxDimensionB.Text = Localization.ColumnNames.GetString(8184) Then TextBoxDimensionB.Text = Localization.ColumnNames.GetString(8208)
                    If TextBoxDimensionC.Text = "" Or TextBoxDimensionC.Text = Localization.ColumnNames.GetString(8184) Then TextBoxDimensionC.Text = Localization.ColumnNames.GetString(8216)
                    If TextBoxDimensionD.Text = "" Or TextBoxDimensionD.Text = Localization.ColumnNames.GetString(8184) Then TextBoxDimensionD.Text = Localization.ColumnNames.GetString(8222)

                    ' If the stored ETA does not parse as a date, the picker shows the current
                    ' time instead of throwing.
                    If Not IsDate(row.dtpETA) Then
                        DateTimePickerETA.Value = Now
                    Else
                        DateTimePickerETA.Value = CDate(row.dtpETA)
                    End If

                    ComboBoxShipType.SelectedIndex = row.cmbTypeOfShip
                    ComboBoxCargoType.SelectedIndex = row.cmbTypeOfCargo
                    CheckBoxRAIM.Checked = row.chkRAIM
                    ComboBoxPositionDevice.SelectedIndex = row.cmbPositionDevice
                    ComboBoxPositionAccuracy.SelectedIndex = row.cmbPositionAccuracy
                    ' The message intervals are reset to 2 and 10 on every load and are not read
                    ' from the row.
                    NumericUpDownMessage1Interval.Value = 2
                    NumericUpDownMessage5Interval.Value = 10
                    TextBoxDraught.Text = row.tbDraught
                    TextBoxCOG.Text = row.tbCOG
                    TextBoxSOG.Text = row.tbSOG
                    TextBoxHeading.Text = row.tbHDG
                    NumericUpDownROT.Text = row.tbROT
                    ComboBoxNavStatus.SelectedIndex = CInt(row.cmbNavStatus)
                    CheckBoxOwnShip.Checked = row.chkOwnShip
                    ' The stored flag is mapped onto only two states, so the box never loads as
                    ' indeterminate.
                    CheckBoxSpecialManeuver.CheckState = If(row.chkSpecManInd, CheckState.Checked, CheckState.Unchecked)
                    CheckBoxMessage1.Checked = row.chkMsg1Xmit
                    CheckBoxMessage5.Checked = row.chkMsg5Xmit
                    CheckBoxNoTargetId.Checked = CBool(row.chkNoTI)
                    MaskedTextBoxLatitude.Text = row.Latitude
                    MaskedTextBoxLongitude.Text = row.Longitude
                    TextBoxDestination.Text = row.tbDestination
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The results go into ReadCount, IsConnected and IsReading rather than a return value.
    ''' </summary>
    Private Sub ReadSerialData(ByVal sender As Object, ByVal e As EventArgs)
        Dim udpRow As dsSettings.dtUDPsettingsRow
        Dim settingsText As StringBuilder
        Dim port As SerialPort
        Dim portIndex As Integer
        Dim portText As StringBuilder

        ' For this label value there is no link to open, so the method returns and leaves every
        ' flag as it was.
        If LabelPort.Text = Localization.ColumnNames.GetString(7682) Then Exit Sub

        If LabelPort.Text = Localization.ColumnNames.GetString(8230) Then
            ' Only the first UDP settings row is used. The address, local port and remote port are
            ' joined with the 8240 separator for display.
            udpRow = CType(AisInstrumentData.BridgeUtilities.UdpSettingsTable.Rows(0), dsSettings.dtUDPsettingsRow)
            settingsText = New StringBuilder
            settingsText.Append(udpRow.tbIPaddress)
            settingsText.Append(Localization.ColumnNames.GetString(8240))
            settingsText.Append(udpRow.tbLocalPort)
            settingsText.Append(Localization.ColumnNames.GetString(8240))
            settingsText.Append(udpRow.tbRemotePort)
            LabelPortSettings.Text = settingsText.ToString
            ' The network link is index 9999 and needs no claim; the radar sentences go out on it.
            ReadCount = 9999
            IsConnected = True
            IsReading = True
            Exit Sub
        End If

        ' The index starts at -1, so the first port is 0. ReadCount is the port's position in
        ' PortCollection, and ClaimPort later receives that position. If names repeat, the last
        ' match is kept.
        portIndex = -1
        For Each port In AisInstrumentData.BridgeUtilities.PortCollection
            portIndex += 1
            If port.PortName = LabelPort.Text Then
                ReadCount = portIndex
                portText = New StringBuilder
                portText.Append(port.BaudRate.ToString)
                portText.Append(Localization.ColumnNames.GetString(8240))
                portText.Append(port.DataBits.ToString)
                portText.Append(Localization.ColumnNames.GetString(8240))
                portText.Append(port.Parity.ToString)
                portText.Append(Localization.ColumnNames.GetString(8240))
                portText.Append(port.StopBits.ToString)
                LabelPortSettings.Text = portText.ToString
            End If
        Next

        ' The settings text stays empty when no port matched and nothing had set it before; then
        ' both flags are cleared. Otherwise the result of ClaimPort decides both flags.
        If LabelPortSettings.Text = String.Empty Then
            IsReading = False
            IsConnected = False
        Else
            IsConnected = ClaimPort(ReadCount, Localization.ColumnNames.GetString(7998))
            IsReading = IsConnected
        End If
    End Sub

End Class
