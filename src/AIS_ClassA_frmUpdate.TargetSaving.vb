' Copies the editor's fields into the shared targets table, either overwriting the row whose ID
' matches the tab caption or adding a new row. OnLoadCompleted drives the save: it checks the IMO
' number, picks the update or insert path, then closes the tab. Both save paths repeat the same
' field mapping, so a new column must be set in each. The ID is set to the IMO number, so after an
' edit a row's ID can differ from the caption used to find it.
Partial Public Class AIS_ClassA_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument

#Region "Data"

    Private Sub UpdateTargetRows()

        'Saving data from interface to the existing target
        For Each Target As dsTargets.dtTargetRow In AisInstrumentData.BridgeUtilities.TargetsTable.Rows
            ' CStr makes this a text match. The first matching row is overwritten and Exit Sub
            ' ends the loop, so any later row with the same ID is left unchanged; if no row
            ' matches, nothing is saved.
            If CStr(Target.ID) = Me.TabText Then
                Try
                    Target.ID = Me.tbImoNumber.Text
                    Target.Type = Localization.ColumnNames.GetString(5092)
                    Target.tbMMSI = Me.tbMMSI.Text
                    Target.tbCallSign = Me.tbCallSign.Text
                    Target.tbIMO_No = Me.tbImoNumber.Text
                    Target.tbName = Me.tbName.Text
                    Target.tbDim_A = Me.tbDimA.Text
                    Target.tbDim_B = Me.tbDimB.Text
                    Target.tbDim_C = Me.tbDimC.Text
                    Target.tbDim_D = Me.tbDimD.Text
                    Target.tbDestination = Me.tbDestination.Text
                    Target.dtpETA = CStr(Me.dtpETA.Value)
                    Target.cmbTypeOfShip = Me.cmbTypeOfShip.SelectedIndex
                    Target.cmbTypeOfCargo = Me.cmbTypeOfCargo.SelectedIndex
                    Target.chkRAIM = Me.chkRAIM.Checked
                    Target.cmbPositionDevice = Me.cmbPositionDevice.SelectedIndex
                    Target.cmbPositionAccuracy = Me.cmbPositionAccuracy.SelectedIndex
                    Target.tbDraught = Me.tbDraught.Text
                    Target.chkOwnShip = Me.chkOwnShip.Checked
                    Target.chkRadarTLL = CStr(Me.chkTLL.Checked)
                    Target.chkRadarTTM = CStr(Me.chkTTM.Checked)
                    ' Strings.Left keeps at most six characters and returns shorter text whole,
                    ' e.g. "Tanker - all" gives "Tanker".
                    Target.ShipType = Strings.Left(Me.cmbTypeOfShip.Text, 6)
                    Target.EndEdit()
                    Exit Sub
                Catch ex As Exception
                    ' A failing assignment stops the copy for this row and shows the message, and
                    ' the loop then goes on to the remaining rows.
                    MessageBox.Show("" & ex.Message, "Mistake", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        Next
    End Sub

    Private Sub UpdateCurrentTarget()

        'Saving data from interface to a new target
        Dim Target As dsTargets.dtTargetRow = CType(AisInstrumentData.BridgeUtilities.TargetsTable.NewRow(), dsTargets.dtTargetRow)
        Try
            Target.ID = Me.tbImoNumber.Text
            Target.Type = Localization.ColumnNames.GetString(5092)
            Target.tbMMSI = Me.tbMMSI.Text
            Target.tbCallSign = Me.tbCallSign.Text
            Target.tbIMO_No = Me.tbImoNumber.Text
            Target.tbName = Me.tbName.Text
            Target.tbDim_A = Me.tbDimA.Text
            Target.tbDim_B = Me.tbDimB.Text
            Target.tbDim_C = Me.tbDimC.Text
            Target.tbDim_D = Me.tbDimD.Text
            Target.tbDestination = Me.tbDestination.Text
            Target.dtpETA = CStr(Me.dtpETA.Value)
            Target.cmbTypeOfShip = Me.cmbTypeOfShip.SelectedIndex
            Target.cmbTypeOfCargo = Me.cmbTypeOfCargo.SelectedIndex
            Target.chkRAIM = Me.chkRAIM.Checked
            Target.cmbPositionDevice = Me.cmbPositionDevice.SelectedIndex
            Target.cmbPositionAccuracy = Me.cmbPositionAccuracy.SelectedIndex
            Target.tbDraught = Me.tbDraught.Text
            Target.chkOwnShip = Me.chkOwnShip.Checked
            Target.chkRadarTLL = CStr(Me.chkTLL.Checked)
            Target.chkRadarTTM = CStr(Me.chkTTM.Checked)
            Target.ShipType = Strings.Left(Me.cmbTypeOfShip.Text, 6)
            AisInstrumentData.BridgeUtilities.TargetsTable.Rows.Add(Target)
            Target.EndEdit()
        Catch ex As Exception
            MessageBox.Show("" & ex.Message, "Mistake", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

    Private Sub OnFormEventHandled(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Activate()
    End Sub

    Private Sub OpenDockedWindow(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Open(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub RefreshView(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CloseTab(Me)
    End Sub

    Private Sub OnLoadCompleted(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The IMO text must be exactly seven characters that IsNumeric accepts: "9074729" passes,
        ' while "907472" fails on length.
        If Not IsNumeric(Me.tbImoNumber.Text) Or Not Len(Me.tbImoNumber.Text) = 7 Then
            MessageBox.Show("")
            CallByName(sender, "", CallType.Method)
            Exit Sub
        End If

        ' A non-empty caption is treated as the ID of an existing row to overwrite; otherwise a
        ' new row is inserted.
        If Me.TabText <> "" Then
            UpdateTargetRows()
        Else
            UpdateCurrentTarget()
        End If
        ' The tab closes after either path, even when the update path found no matching row.
        CloseTab(Me)
    End Sub

    Private Sub OnActivatedRefresh(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CloseTab(Me)
    End Sub

End Class
