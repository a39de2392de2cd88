' Copies what the user entered on this AIS class B vessel form into a row of the shared targets
' table held by AisInstrumentData.BridgeUtilities. ApplyTargetRow builds a new row from the table,
' fills it from the form's controls and appends it. ApplyAllTargetRows instead finds an existing
' row whose IMO number equals the document's vessel key and overwrites its fields in place. Both
' paths write the same fields, except that only the new-row path sets the IMO number. A failure in
' either path is reported in a message box rather than thrown to the caller.
Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Fills a fresh row from the form and only then adds it to the table, so a setter that throws
    ''' leaves the table without the new row and only the error message is shown.
    ''' </summary>
    Private Sub ApplyTargetRow()

        Dim drWork As dsTargets.dtTargetRow = DirectCast(NewTargetRow(AisInstrumentData.BridgeUtilities.TargetsTable), dsTargets.dtTargetRow)

        Try

            ' When a row is created, the one MMSI text box feeds the MMSI, the source MMSI and the
            ' IMO number, the key the document finds the row by.
            SetMmsi(drWork, GetControlText(GetMmsiTextBox(Me)))
            ' The target class comes from localized column-name resource 10718; the update path
            ' writes the same string.
            SetTargetClass(drWork, Localization.ColumnNames.GetString(10718))
            SetSourceMmsi(drWork, GetControlText(GetMmsiTextBox(Me)))
            SetCallSign(drWork, GetControlText(GetCallSignTextBox(Me)))
            SetImoNumber(drWork, GetControlText(GetMmsiTextBox(Me)))
            SetShipName(drWork, GetControlText(GetNameTextBox(Me)))
            SetDimA(drWork, GetControlText(GetDimATextBox(Me)))
            SetDimB(drWork, GetControlText(GetDimBTextBox(Me)))
            SetDimC(drWork, GetControlText(GetDimCTextBox(Me)))
            SetDimD(drWork, GetControlText(GetDimDTextBox(Me)))
            SetShipType(drWork, GetComboValue(GetShipTypeComboBox(Me)))
            SetCargoType(drWork, GetComboValue(GetCargoTypeComboBox(Me)))
            SetRaim(drWork, GetChecked(GetRaimCheckBox(Me)))
            SetUnitFlag(drWork, GetChecked(GetUnitCheckBox(Me)))
            SetDisplayFlag(drWork, GetChecked(GetDisplayCheckBox(Me)))
            SetDscFlag(drWork, GetChecked(GetDscCheckBox(Me)))
            SetBandFlag(drWork, GetChecked(GetBandCheckBox(Me)))
            SetMsg22Flag(drWork, GetChecked(GetMsg22CheckBox(Me)))
            SetAssignedMode(drWork, GetChecked(GetAssignedModeCheckBox(Me)))
            SetDte(drWork, GetChecked(GetDteCheckBox(Me)))
            SetActive(drWork, True)
            ' ResolveValue(393222) is written identically here and in the update path, so both
            ' paths store the same value.
            SetStoredValue(drWork, ResolveValue(393222))
            SetOwnShip(drWork, GetChecked(GetOwnShipCheckBox(Me)))
            SetMsg18Xmit(drWork, GetChecked(GetMsg18XmitCheckBox(Me)))
            SetMsg19Xmit(drWork, GetChecked(GetMsg19XmitCheckBox(Me)))
            SetMsg24Xmit(drWork, GetChecked(GetMsg24XmitCheckBox(Me)))
            SetMsg14Xmit(drWork, GetChecked(GetMsg14XmitCheckBox(Me)))
            SetSafetyMessage(drWork, GetControlText(GetSafetyMessageTextBox(Me)))
            SetVendorId(drWork, GetControlText(GetVendorIdTextBox(Me)))
            SetPositionDevice(drWork, GetComboValue(GetPositionDeviceComboBox(Me)))
            SetPositionAccuracy(drWork, GetComboValue(GetPositionAccuracyComboBox(Me)))
            SetDraught(drWork, GetControlText(GetDraughtTextBox(Me)))
            SetOwnShip(drWork, GetChecked(GetOwnShipCheckBox(Me)))
            ' The ship type code is cut from the combo's displayed text with LeftPart and 5, while
            ' SetShipType above takes the combo's selected value, so the two columns can come from
            ' different parts of the same item.
            SetShipTypeCode(drWork, LeftPart(GetComboText(GetShipTypeComboBox(Me)), 5))
            SetLatitude(drWork, GetInputValue(GetLatitudeInput(Me)))
            SetLongitude(drWork, GetInputValue(GetLongitudeInput(Me)))
            SetCourseOverGround(drWork, GetControlText(GetCogTextBox(Me)))
            SetSpeedOverGround(drWork, GetControlText(GetSogTextBox(Me)))
            SetHeading(drWork, GetControlText(GetHeadingTextBox(Me)))
            ' Adding comes after every setter has run, which keeps a half-filled row out of the
            ' table when a conversion fails.
            AddRow(GetRows(AisInstrumentData.BridgeUtilities.TargetsTable), drWork)
            ' The edit is closed only after the row is in the table.
            EndRowEdit(drWork)

        Catch ex As Exception
            MessageBox.Show("Save failure: " + ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Scans the table's rows in order and updates only the first row whose IMO number equals
    ''' GetVesselKey(Me), then returns, so later rows with the same key stay as they were. If no row
    ''' matches, nothing is written, no message appears and no new row is created.
    ''' </summary>
    Private Sub ApplyAllTargetRows()

        For Each drWork As dsTargets.dtTargetRow In GetRows(AisInstrumentData.BridgeUtilities.TargetsTable)

            If GetImoNumber(drWork) = GetVesselKey(Me) Then

                Try

                    ' Opening an explicit edit lets the catch block roll back values that earlier
                    ' setters already wrote to this row when a later setter throws.
                    drWork.BeginEdit()
                    ' The update rewrites the MMSI and source MMSI but not the IMO number, the key
                    ' the document found the row by.
                    SetMmsi(drWork, GetControlText(GetMmsiTextBox(Me)))
                    SetTargetClass(drWork, Localization.ColumnNames.GetString(10718))
                    SetSourceMmsi(drWork, GetControlText(GetMmsiTextBox(Me)))
                    SetCallSign(drWork, GetControlText(GetCallSignTextBox(Me)))
                    SetShipName(drWork, GetControlText(GetNameTextBox(Me)))
                    SetDimA(drWork, GetControlText(GetDimATextBox(Me)))
                    SetDimB(drWork, GetControlText(GetDimBTextBox(Me)))
                    SetDimC(drWork, GetControlText(GetDimCTextBox(Me)))
                    SetDimD(drWork, GetControlText(GetDimDTextBox(Me)))
                    SetShipType(drWork, GetComboValue(GetShipTypeComboBox(Me)))
                    SetCargoType(drWork, GetComboValue(GetCargoTypeComboBox(Me)))
                    SetRaim(drWork, GetChecked(GetRaimCheckBox(Me)))
                    SetUnitFlag(drWork, GetChecked(GetUnitCheckBox(Me)))
                    SetDisplayFlag(drWork, GetChecked(GetDisplayCheckBox(Me)))
                    SetDscFlag(drWork, GetChecked(GetDscCheckBox(Me)))
                    SetBandFlag(drWork, GetChecked(GetBandCheckBox(Me)))
                    SetMsg22Flag(drWork, GetChecked(GetMsg22CheckBox(Me)))
                    SetAssignedMode(drWork, GetChecked(GetAssignedModeCheckBox(Me)))
                    SetDte(drWork, GetChecked(GetDteCheckBox(Me)))
                    SetActive(drWork, True)
                    SetStoredValue(drWork, ResolveValue(393222))
                    SetOwnShip(drWork, GetChecked(GetOwnShipCheckBox(Me)))
                    SetMsg18Xmit(drWork, GetChecked(GetMsg18XmitCheckBox(Me)))
                    SetMsg19Xmit(drWork, GetChecked(GetMsg19XmitCheckBox(Me)))
                    SetMsg24Xmit(drWork, GetChecked(GetMsg24XmitCheckBox(Me)))
                    SetMsg14Xmit(drWork, GetChecked(GetMsg14XmitCheckBox(Me)))
                    SetSafetyMessage(drWork, GetControlText(GetSafetyMessageTextBox(Me)))
                    SetVendorId(drWork, GetControlText(GetVendorIdTextBox(Me)))
                    SetPositionDevice(drWork, GetComboValue(GetPositionDeviceComboBox(Me)))
                    SetPositionAccuracy(drWork, GetComboValue(GetPositionAccuracyComboBox(Me)))
                    SetDraught(drWork, GetControlText(GetDraughtTextBox(Me)))
                    ' Position, course, speed and heading, as ApplyTargetRow writes them into a new row.
                    SetLatitude(drWork, GetInputValue(GetLatitudeInput(Me)))
                    SetLongitude(drWork, GetInputValue(GetLongitudeInput(Me)))
                    SetCourseOverGround(drWork, GetControlText(GetCogTextBox(Me)))
                    SetSpeedOverGround(drWork, GetControlText(GetSogTextBox(Me)))
                    SetHeading(drWork, GetControlText(GetHeadingTextBox(Me)))
                    ' The ship type code is written last here but before the position in
                    ' ApplyTargetRow; both paths take the same five-character cut of the combo
                    ' text.
                    SetShipTypeCode(drWork, LeftPart(GetComboText(GetShipTypeComboBox(Me)), 5))
                    ' Commits the edit opened by BeginEdit, making the new values the row's
                    ' current values.
                    EndRowEdit(drWork)
                    ' Leaving here ends the scan once the matching row is updated.
                    Return

                Catch ex As Exception
                    ' A failing setter cancels the edit on this row, and the loop stops there.
                    drWork.CancelEdit()
                    ' After the row is rolled back, the user sees the exception's message and the
                    ' method returns without trying any further rows.
                    MessageBox.Show("Save failure: " + ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End Try

            End If

        Next

    End Sub

    ''' <summary>
    ''' Matches the standard EventHandler signature but has an empty body, so raising the event it
    ''' is attached to changes nothing on the form or in the table.
    ''' </summary>
    Private Sub OnVesselEvent(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

End Class
