' Copies the vessel settings entered on this docked document into the shared targets table, and
' handles the document's show, open, refresh, reload and update events. OnUpdateRequested picks
' the path from the tab text: for "New Target", UpdateSelectedTarget builds and adds a fresh row;
' otherwise ProcessTargetRows finds the row whose tbIMO_No equals the tab text and overwrites it.
' Both paths copy the same control values, set the communication state fields to the same fixed
' value, and accept changes on the row. The document closes after either path, whether or not the
' save succeeded.
Partial Public Class AIS_ClassB_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument


#Region "Private Methods"


    ''' <summary>
    ''' If no row's tbIMO_No matches the tab text, nothing is written and no message appears.
    ''' </summary>
    Private Sub ProcessTargetRows()

        For Each dr As dsTargets.dtTargetRow In AisInstrumentData.BridgeUtilities.TargetsTable.Rows
            If dr.tbIMO_No = Me.TabText Then

                Try

                    dr.ID = Me.tbMmsi.Text
                    dr.Type = Localization.ColumnNames.GetString(10718)
                    dr.tbMMSI = Me.tbMmsi.Text
                    dr.tbCallSign = Me.tbCallSign.Text
                    dr.tbName = Me.tbName.Text
                    dr.tbDim_A = Me.tbDimA.Text
                    dr.tbDim_B = Me.tbDimB.Text
                    dr.tbDim_C = Me.tbDimC.Text
                    dr.tbDim_D = Me.tbDimD.Text
                    dr.cmbTypeOfShip = Me.cmbTypeOfShip.SelectedIndex
                    dr.cmbTypeOfCargo = Me.cmbTypeOfCargo.SelectedIndex
                    dr.chkRAIM = Me.chkRAIM.Checked
                    dr.chkClassB_Unit = Me.chkUnitFlag.Checked
                    dr.chkClassB_Display = Me.chkDisplayFlag.Checked
                    dr.chkClassB_DSC = Me.chkDscFlag.Checked
                    dr.chkClassB_Band = Me.chkBandFlag.Checked
                    dr.chkClassB_Msg22 = Me.chkMsg22Flag.Checked
                    dr.chkAssignedMode = Me.chkAssignedModeFlag.Checked
                    dr.chkDTE = Me.chkDTE.Checked
                    dr.CommStateSelFlag = True
                    ' The communication state takes this fixed value and its select flag is set,
                    ' whatever the form holds.
                    dr.CommState = CStr(393222)
                    dr.chkOwnShip = Me.chkOwnShip.Checked
                    dr.chkMsg18Xmit = Me.chkMsg18Xmit.Checked
                    dr.chkMsg19Xmit = Me.chkMsg19Xmit.Checked
                    dr.chkMsg24Xmit = Me.chkMsg24Xmit.Checked
                    dr.chkMsg14Xmit = Me.chkMsg14Xmit.Checked
                    dr.tbMsg14SafetyMessage = Me.tbSafetyMessage.Text

                    dr.tbVendorId = Me.tbVendorId.Text
                    dr.cmbPositionDevice = Me.cmbPositionDevice.SelectedIndex
                    dr.cmbPositionAccuracy = Me.cmbPositionAccuracy.SelectedIndex
                    dr.tbDraught = Me.tbDraught.Text
                    ' CStr of a Boolean stores the text "True" or "False", so these two columns
                    ' hold strings, unlike the other check box fields.
                    dr.chkRadarTLL = CStr(Me.TllCheck.Checked)
                    dr.chkRadarTTM = CStr(Me.TtmCheck.Checked)
                    ' The ship type code is the start of the type text, as the vessel document
                    ' keeps it.
                    dr.ShipType = Mid(Me.cmbTypeOfShip.Text, 1, 5)

                    ' AcceptChanges leaves the edited row Unchanged, so the table keeps no pending
                    ' modification for it. Exit For then stops the loop at the first match saved
                    ' without error.
                    dr.AcceptChanges()
                    Exit For

                Catch ex As Exception

                    ' After an error the loop continues, so a later row with the same tbIMO_No may
                    ' still be updated.
                    MessageBox.Show("Error when updating target: " & ex.Message(), "AIS Targets Creator", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

            End If
        Next

    End Sub

    Private Sub UpdateSelectedTarget()
        Dim drNew As dsTargets.dtTargetRow

        ' NewRow creates a detached row with the table's columns. It joins the table only at
        ' Rows.Add.
        drNew = AisInstrumentData.BridgeUtilities.TargetsTable.NewRow()

        Try

            drNew.ID = Me.tbMmsi.Text
            drNew.Type = Localization.ColumnNames.GetString(10718)
            drNew.tbMMSI = Me.tbMmsi.Text
            drNew.tbCallSign = Me.tbCallSign.Text
            ' The new row's tbIMO_No takes the MMSI text, and ProcessTargetRows later finds rows
            ' by this column.
            drNew.tbIMO_No = Me.tbMmsi.Text
            drNew.tbName = Me.tbName.Text
            drNew.tbDim_A = Me.tbDimA.Text
            drNew.tbDim_B = Me.tbDimB.Text
            drNew.tbDim_C = Me.tbDimC.Text
            drNew.tbDim_D = Me.tbDimD.Text
            drNew.cmbTypeOfShip = Me.cmbTypeOfShip.SelectedIndex
            drNew.cmbTypeOfCargo = Me.cmbTypeOfCargo.SelectedIndex
            drNew.chkRAIM = Me.chkRAIM.Checked
            drNew.chkClassB_Unit = Me.chkUnitFlag.Checked
            drNew.chkClassB_Display = Me.chkDisplayFlag.Checked
            drNew.chkClassB_DSC = Me.chkDscFlag.Checked
            drNew.chkClassB_Band = Me.chkBandFlag.Checked
            drNew.chkClassB_Msg22 = Me.chkMsg22Flag.Checked
            drNew.chkAssignedMode = Me.chkAssignedModeFlag.Checked
            drNew.chkDTE = Me.chkDTE.Checked
            drNew.CommStateSelFlag = True
            drNew.CommState = CStr(393222)
            drNew.chkOwnShip = Me.chkOwnShip.Checked
            drNew.chkMsg18Xmit = Me.chkMsg18Xmit.Checked
            drNew.chkMsg19Xmit = Me.chkMsg19Xmit.Checked
            drNew.chkMsg24Xmit = Me.chkMsg24Xmit.Checked
            drNew.chkMsg14Xmit = Me.chkMsg14Xmit.Checked
            drNew.tbMsg14SafetyMessage = Me.tbSafetyMessage.Text

            drNew.tbVendorId = Me.tbVendorId.Text
            drNew.cmbPositionDevice = Me.cmbPositionDevice.SelectedIndex
            drNew.cmbPositionAccuracy = Me.cmbPositionAccuracy.SelectedIndex
            drNew.tbDraught = Me.tbDraught.Text
            drNew.chkOwnShip = Me.chkOwnShip.Checked
            drNew.chkRadarTLL = CStr(Me.TllCheck.Checked)
            drNew.chkRadarTTM = CStr(Me.TtmCheck.Checked)
            ' Mid returns the whole text when it is shorter than five characters, e.g. "30" stays
            ' "30".
            drNew.ShipType = Mid(Me.cmbTypeOfShip.Text, 1, 5)
            AisInstrumentData.BridgeUtilities.TargetsTable.Rows.Add(drNew)
            ' Accepting after Add turns the row's Added state into Unchanged. If Add throws, the
            ' row stays out of the table.
            drNew.AcceptChanges()

        Catch ex As Exception

            MessageBox.Show("Error when updating target: " & ex.Message(), "AIS Targets Creator", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    Private Sub OnFormShown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the document as a floating window when the form is first shown.
        Me.OpenFloating()
    End Sub

    Private Sub OnOpenWindowClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.OpenDocument(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub OnRefreshClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Refresh only closes the document; nothing is saved.
        Me.Close()
    End Sub

    Private Sub OnUpdateRequested(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The tab text decides between adding a new row and editing an existing one.
        If Me.TabText = "New Target" Then
            UpdateSelectedTarget()

        Else
            ProcessTargetRows()
        End If
        ' Closes even when saving failed and a message was shown, so the values in the controls
        ' are lost.
        Me.Close()

    End Sub

    Private Sub OnReloadClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub



#End Region

End Class
