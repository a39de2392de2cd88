Partial Public Class AIS_ClassB_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument


#Region "Private Methods"


    Private Sub ProcessTargetRows()

        For Each dr As dsTargets.dtTargetRow In AisInstrumentData.BridgeUtilities.TargetsBackup.Rows
            ' The tab text holds the IMO number of the target being edited. If no row matches,
            ' nothing is changed and no message is shown.
            If dr.IMONumber = Me.TabText Then

                Try

                    dr.TargetId = Me.tbMssi.Text
                    dr.TargetType = ""
                    dr.MSSI = Me.tbMssi.Text
                    dr.CallSign = Me.tbCallSign.Text
                    dr.Name = Me.tbName.Text
                    dr.DimensionA = Me.tbDimA.Text
                    dr.DimensionB = Me.tbDimB.Text
                    dr.DimensionC = Me.tbDimC.Text
                    dr.DimensionD = Me.tbDimD.Text
                    dr.ShipTypeIndex = Me.cmbTypeOfShip.SelectedIndex
                    dr.CargoTypeIndex = Me.cmbTypeOfCargo.SelectedIndex
                    dr.RAIM = Me.chkRAIM.Checked
                    dr.ClassBUnit = Me.chkUnitFlag.Checked
                    dr.DisplayFlag = Me.chkDisplayFlag.Checked
                    dr.DSCFlag = Me.chkDscFlag.Checked
                    dr.BandFlag = Me.chkBandFlag.Checked
                    dr.Msg22Flag = Me.chkMsg22Flag.Checked
                    dr.AssignedMode = Me.chkAssignedModeFlag.Checked
                    dr.DTE = Me.chkDTE.Checked
                    dr.CommStateSelected = True
                    ' The same fixed comm state value is written when adding a target, so keep
                    ' both places in step.
                    dr.CommState = CStr(393222)
                    dr.OwnShip = Me.chkOwnShip.Checked
                    dr.ClassBMsg18Xmit = Me.chkMsg18Xmit.Checked
                    dr.ClassBMsg19Xmit = Me.chkMsg19Xmit.Checked
                    dr.ClassBMsg24Xmit = Me.chkMsg24Xmit.Checked
                    dr.ClassBMsg14Xmit = Me.chkMsg14Xmit.Checked
                    dr.SafetyMessage = Me.tbSafetyMessage.Text

                    dr.VendorId = Me.tbVendorId.Text
                    dr.PositionDevice = Me.cmbPositionDevice.SelectedIndex
                    dr.PositionAccuracy = Me.cmbPositionAccuracy.SelectedIndex
                    dr.Draught = Me.tbDraught.Text
                    dr.RadarTLL = CStr(Me.TllCheck.Checked)
                    dr.RadarTTM = CStr(Me.TtmCheck.Checked)
                    ' This drops the first six characters of the ship type text. Text shorter than
                    ' six characters throws, which lands in the Catch after the earlier fields
                    ' have already been written to the row.
                    dr.ShipType = Me.cmbTypeOfShip.Text.Substring(6)

                    ' Accepting changes marks the edit as Unchanged, so change tracking on the
                    ' table won't report it.
                    dr.AcceptChanges()
                    ' Only the first matching row is updated. If an exception is caught, the loop
                    ' goes on to later rows with the same IMO number.
                    Exit For

                Catch ex As Exception

                    MessageBox.Show("Error when updating target: " & ex.Message(), "AIS Targets Creator", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

            End If
        Next

    End Sub

    Private Sub UpdateSelectedTarget()
        Dim drNew As dsTargets.dtTargetRow

        drNew = AisInstrumentData.BridgeUtilities.TargetsBackup.NewRow()

        Try

            drNew.TargetId = Me.tbMssi.Text
            drNew.TargetType = ""
            drNew.MSSI = Me.tbMssi.Text
            drNew.CallSign = Me.tbCallSign.Text
            ' The IMO number is taken from the MSSI text, so a later edit of this target is
            ' matched by that value.
            drNew.IMONumber = Me.tbMssi.Text
            drNew.Name = Me.tbName.Text
            drNew.DimensionA = Me.tbDimA.Text
            drNew.DimensionB = Me.tbDimB.Text
            drNew.DimensionC = Me.tbDimC.Text
            drNew.DimensionD = Me.tbDimD.Text
            drNew.ShipTypeIndex = Me.cmbTypeOfShip.SelectedIndex
            drNew.CargoTypeIndex = Me.cmbTypeOfCargo.SelectedIndex
            drNew.RAIM = Me.chkRAIM.Checked
            drNew.ClassBUnit = Me.chkUnitFlag.Checked
            drNew.DisplayFlag = Me.chkDisplayFlag.Checked
            drNew.DSCFlag = Me.chkDscFlag.Checked
            drNew.BandFlag = Me.chkBandFlag.Checked
            drNew.Msg22Flag = Me.chkMsg22Flag.Checked
            drNew.AssignedMode = Me.chkAssignedModeFlag.Checked
            drNew.DTE = Me.chkDTE.Checked
            drNew.CommStateSelected = True
            drNew.CommState = CStr(393222)
            drNew.OwnShip = Me.chkOwnShip.Checked
            drNew.ClassBMsg18Xmit = Me.chkMsg18Xmit.Checked
            drNew.ClassBMsg19Xmit = Me.chkMsg19Xmit.Checked
            drNew.ClassBMsg24Xmit = Me.chkMsg24Xmit.Checked
            drNew.ClassBMsg14Xmit = Me.chkMsg14Xmit.Checked
            drNew.SafetyMessage = Me.tbSafetyMessage.Text

            drNew.VendorId = Me.tbVendorId.Text
            drNew.PositionDevice = Me.cmbPositionDevice.SelectedIndex
            drNew.PositionAccuracy = Me.cmbPositionAccuracy.SelectedIndex
            drNew.Draught = Me.tbDraught.Text
            drNew.OwnShip = Me.chkOwnShip.Checked
            drNew.RadarTLL = CStr(Me.TllCheck.Checked)
            drNew.RadarTTM = CStr(Me.TtmCheck.Checked)
            drNew.ShipType = Me.cmbTypeOfShip.Text.Substring(6)
            ' The row is added before AcceptChanges, so it ends up Unchanged rather than Added. A
            ' failure before this line leaves the table untouched.
            AisInstrumentData.BridgeUtilities.TargetsBackup.Rows.Add(drNew)
            drNew.AcceptChanges()

        Catch ex As Exception

            MessageBox.Show("Error when updating target: " & ex.Message(), "AIS Targets Creator", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    Private Sub OnFormShown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.OpenFloating()
    End Sub

    Private Sub OnOpenWindowClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.OpenDocument(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub OnRefreshClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub OnUpdateRequested(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only the literal tab text "New Target" adds a row. Any other tab text is treated as an
        ' IMO number to look up.
        If Me.TabText = "New Target" Then
            UpdateSelectedTarget()

        Else
            ProcessTargetRows()
        End If
        ' The window closes even when the update failed, so the message box is the only sign of an
        ' error.
        Me.Close()

    End Sub

    Private Sub OnReloadClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub



#End Region

End Class
