' Prepares and tears down a docked tab that edits a simulated Class B vessel target.
' LoadVesselSettings fills the form with defaults: a start position offset from the configured
' coordinates by the sector range, a seeded MMSI and fixed dimensions. It also advances a shared
' sequence to give this document its message number. It then hands the selected key to
' LoadTargetDetails, which overwrites those defaults from a matching target row and enables
' interval inputs to follow their transmit check boxes. On closing, six timers are stopped and two
' ports closed, and ParseTreeView prunes tree nodes tagged with the current MMSI.
Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' This method is executed whenever this document is closing
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub OnDocumentClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs)
        _isUpdating = True
        ' All six timers are stopped before either port is closed, so no timer is left running
        ' once the ports go down.
        StopTimer(GetTimer1(Me))
        StopTimer(GetTimer2(Me))
        StopTimer(GetTimer3(Me))
        StopTimer(GetTimer4(Me))
        StopTimer(GetTimer5(Me))
        StopTimer(GetTimer6(Me))
        ClosePort(_nameTagIndex, ResourceStrings.StringTable.GetString(7988))
        ClosePort(ReportId, ResourceStrings.StringTable.GetString(7998))
    End Sub

#Region " Loading settings "
    Private Sub LoadVesselSettings(ByVal e As Object)
        Dim position As AisInstrumentData.BridgeUtilities.DecimalPair

        PositionUpdateTimerInterval = 1000

        ' With no settings rows, ClassBVesselGeneralSettingsRow keeps whatever it held before, and
        ' the settings reads below use that value.
        If AisInstrumentData.BridgeUtilities.GeneralSettingsTable.Rows.Count > 0 Then
            ClassBVesselGeneralSettingsRow = CType(AisInstrumentData.BridgeUtilities.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If

        ' The shared counter is incremented before it is read, so successive loads get distinct
        ' numbers: from 0, the first document gets 1 and the next gets 2.
        AisInstrumentData.BridgeUtilities.Sequence += 1
        MessageNumber = AisInstrumentData.BridgeUtilities.Sequence

        SetMask(GetLatitudeBox(Me), ResourceStrings.StringTable.GetString(6422))
        SetMask(GetLongitudeBox(Me), ResourceStrings.StringTable.GetString(8010))
        SetMaskedText(GetLatitudeBox(Me), ResourceStrings.StringTable.GetString(8048))
        SetMaskedText(GetLongitudeBox(Me), ResourceStrings.StringTable.GetString(8082))

        Dim latitude, longitude As Decimal

        latitude = LatitudeToDecimal(GetSettingsLatitude(ClassBVesselGeneralSettingsRow))
        longitude = LongitudeToDecimal(GetSettingsLongitude(ClassBVesselGeneralSettingsRow))

        Dim sectorRange As Decimal
        sectorRange = ToRangeNumber(GetSettingsSectorRange(ClassBVesselGeneralSettingsRow))
        ' Any range below 1, including zero or a negative value, becomes 10, so 0.5 becomes 10
        ' while 1 stays 1.
        If sectorRange < 1 Then
            sectorRange = 10
        End If

        ' FirstValue of the returned pair is shown as latitude and SecondValue as longitude.
        position = CalculateDestinationPoint(latitude, longitude, sectorRange)

        SetMaskedText(GetLatitudeBox(Me), DecimalToLatitude(position.FirstValue))
        SetMaskedText(GetLongitudeBox(Me), DecimalToLongitude(position.SecondValue))

        ' Mid is 1-based, so this drops the first character of the formatted seed and keeps the
        ' next nine; a formatted "0123456789" would give "123456789".
        SetText(GetMmsiTextBox(Me), Mid(Format(GetMmsiSeed(), ResourceStrings.StringTable.GetString(4822)), 2, 9))
        SetText(GetCallSignTextBox(Me), ResourceStrings.StringTable.GetString(8118))
        SetText(GetNameTextBox(Me), ResourceStrings.StringTable.GetString(11338))
        ' Draught and the four dimensions get fixed defaults that LoadTargetDetails overwrites
        ' when a target row matches.
        SetText(GetDraughtTextBox(Me), CStr(50))
        SetText(GetDimATextBox(Me), CStr(80))
        SetText(GetDimBTextBox(Me), CStr(20))
        SetText(GetDimCTextBox(Me), CStr(5))
        SetText(GetDimDTextBox(Me), CStr(15))
        SetText(GetCogTextBox(Me), ResourceStrings.StringTable.GetString(8184))
        SetText(GetHeadingTextBox(Me), ResourceStrings.StringTable.GetString(8190))
        SetText(GetSogTextBox(Me), ResourceStrings.StringTable.GetString(8184))

        SetSelectedIndex(GetPositionAccuracyComboBox(Me), 0)
        SetSelectedIndex(GetPositionDeviceComboBox(Me), 0)
        SetSelectedIndex(GetCargoTypeComboBox(Me), 0)
        SetSelectedIndex(GetShipTypeComboBox(Me), 0)

        SetControlEnabled(GetStopButton(Me), False)

        ' DirectCast requires the key to be a String; any other type throws InvalidCastException
        ' here, before any target lookup.
        LoadTargetDetails(DirectCast(GetSelectedKey(e), String))
    End Sub
#End Region

#Region " AIS Targets Data Handling "
    ''' <summary>
    ''' Compares the IMO number column of every target row with the given key and applies each match
    ''' in turn, so with duplicate matches the last row wins. An exception shows its message and
    ''' ends the scan, possibly leaving the form partly filled. The enabling logic after the Try
    ''' block still runs either way.
    ''' </summary>
    Private Sub LoadTargetDetails(ByVal mmsi As String)
        Try
            For Each row As dsTargets.dtTargetRow In AisInstrumentData.BridgeUtilities.TargetsTable.Rows
                If GetImoNumber(row) = mmsi Then
                    ApplyTarget(Me, GetImoNumber(row))
                    ' Keeps at most the first nine characters of the stored MMSI.
                    SetText(GetMmsiTextBox(Me), Mid(GetRowMmsi(row), 1, 9))
                    SetText(GetCallSignTextBox(Me), GetRowCallSign(row))
                    SetText(GetNameTextBox(Me), GetRowName(row))
                    SetText(GetDimATextBox(Me), GetRowDimA(row))
                    SetText(GetDimBTextBox(Me), GetRowDimB(row))
                    SetText(GetDimCTextBox(Me), GetRowDimC(row))
                    SetText(GetDimDTextBox(Me), GetRowDimD(row))

                    ' An empty dimension, or one equal to the text used as the COG and SOG
                    ' default, is replaced with a per-dimension fallback string; the same rule
                    ' repeats for B, C and D.
                    If GetText(GetDimATextBox(Me)) = "" Or GetText(GetDimATextBox(Me)) = ResourceStrings.StringTable.GetString(8184) Then
                        SetText(GetDimATextBox(Me), ResourceStrings.StringTable.GetString(8222))
                    End If

                    If GetText(GetDimBTextBox(Me)) = "" Or GetText(GetDimBTextBox(Me)) = ResourceStrings.StringTable.GetString(8184) Then
                        SetText(GetDimBTextBox(Me), ResourceStrings.StringTable.GetString(8216))
                    End If

                    If GetText(GetDimCTextBox(Me)) = "" Or GetText(GetDimCTextBox(Me)) = ResourceStrings.StringTable.GetString(8184) Then
                        SetText(GetDimCTextBox(Me), ResourceStrings.StringTable.GetString(11370))
                    End If

                    If GetText(GetDimDTextBox(Me)) = "" Or GetText(GetDimDTextBox(Me)) = ResourceStrings.StringTable.GetString(8184) Then
                        SetText(GetDimDTextBox(Me), ResourceStrings.StringTable.GetString(11376))
                    End If

                    SetSelectedIndex(GetShipTypeComboBox(Me), GetRowShipType(row))
                    SetSelectedIndex(GetCargoTypeComboBox(Me), GetRowCargoType(row))
                    SetChecked(GetRaimCheckBox(Me), GetRowRaim(row))
                    SetChecked(GetUnitCheckBox(Me), GetRowUnit(row))
                    SetChecked(GetDisplayCheckBox(Me), GetRowDisplay(row))
                    SetChecked(GetDscCheckBox(Me), GetRowDsc(row))
                    SetChecked(GetBandCheckBox(Me), GetRowBand(row))
                    SetChecked(GetMsg22CheckBox(Me), GetRowMsg22(row))
                    SetChecked(GetAssignedModeCheckBox(Me), GetRowAssignedMode(row))
                    SetChecked(GetDteCheckBox(Me), GetRowDte(row))
                    SetText(GetSogTextBox(Me), _defaultText)
                    SetChecked(GetOwnShipCheckBox(Me), False)
                    ' The four interval values are reset to 5 whatever the row holds; only the
                    ' transmit flags come from the row.
                    SetNumericValue(GetPositionIntervalNumeric(Me), 5)
                    SetNumericValue(GetStaticIntervalNumeric(Me), 5)
                    SetNumericValue(GetExtendedIntervalNumeric(Me), 5)
                    SetNumericValue(GetMsg14IntervalNumeric(Me), 5)
                    SetChecked(GetPositionXmitCheckBox(Me), GetRowPositionXmit(row))
                    SetChecked(GetStaticXmitCheckBox(Me), GetRowStaticXmit(row))
                    SetChecked(GetExtendedXmitCheckBox(Me), GetRowExtendedXmit(row))
                    SetChecked(GetMsg14XmitCheckBox(Me), GetRowMsg14Xmit(row))
                    SetText(GetSafetyMessageTextBox(Me), GetRowSafetyMessage(row))
                    SetText(GetVendorIdTextBox(Me), GetRowVendorId(row))
                    SetMaskedText(GetLatitudeBox(Me), GetRowLatitude(row))
                    SetMaskedText(GetLongitudeBox(Me), GetRowLongitude(row))
                    SetText(GetCogTextBox(Me), GetRowCog(row))
                    SetText(GetSogTextBox(Me), GetRowSog(row))
                    SetText(GetHeadingTextBox(Me), GetRowHeading(row))
                    SetSelectedIndex(GetPositionDeviceComboBox(Me), GetRowPositionDevice(row))
                    SetSelectedIndex(GetPositionAccuracyComboBox(Me), GetRowPositionAccuracy(row))
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' This runs whether or not a row matched, so each interval input is enabled exactly when
        ' its transmit box is checked. For message 14 the safety message box follows the same
        ' check box.
        If IsChecked(GetPositionXmitCheckBox(Me)) Then
            SetControlEnabled(GetPositionIntervalNumeric(Me), True)
        Else
            SetControlEnabled(GetPositionIntervalNumeric(Me), False)
        End If

        If IsChecked(GetStaticXmitCheckBox(Me)) Then
            SetControlEnabled(GetStaticIntervalNumeric(Me), True)
        Else
            SetControlEnabled(GetStaticIntervalNumeric(Me), False)
        End If

        If IsChecked(GetExtendedXmitCheckBox(Me)) Then
            SetControlEnabled(GetExtendedIntervalNumeric(Me), True)
        Else
            SetControlEnabled(GetExtendedIntervalNumeric(Me), False)
        End If

        If IsChecked(GetMsg14XmitCheckBox(Me)) Then
            SetControlEnabled(GetMsg14IntervalNumeric(Me), True)
            SetControlEnabled(GetSafetyMessageTextBox(Me), True)
        Else
            SetControlEnabled(GetMsg14IntervalNumeric(Me), False)
            SetControlEnabled(GetSafetyMessageTextBox(Me), False)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Children are visited from last to first so that removing a node does not shift the indexes
    ''' of nodes not yet visited. A node matches when the text before its first space equals the
    ''' current MMSI, so "123456789 Name" matches "123456789". The recursion also descends into
    ''' removed nodes, and the root passed in is never itself removed.
    ''' </summary>
    Private Sub ParseTreeView(ByVal ts As System.Windows.Forms.TreeNode)
        For i As Integer = ts.Nodes.Count - 1 To 0 Step -1
            Dim tn As System.Windows.Forms.TreeNode = ts.Nodes(i)
            If tn.Text.Split(New Char() {" "c})(0) = GetCurrentMmsi(Me) Then
                tn.Remove()
            End If
            ParseTreeView(tn)
        Next
    End Sub

End Class
