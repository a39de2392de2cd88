' Fills the Class B update form with a vessel's settings. SendPositionUpdate first writes
' defaults: a random MMSI, the tab title as the name, fixed dimensions and the first entry of each
' combo box. If the tab title is set, it then calls LoadTargetRows. That method looks up the
' target whose IMO number equals the tab title in the shared BridgeUtilities targets table and
' overwrites the defaults with the stored row. Any failure in that lookup is reported in a message
' box.
Partial Public Class AIS_ClassB_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents chkTTM As System.Windows.Forms.CheckBox
    Friend WithEvents chkTLL As System.Windows.Forms.CheckBox

    Private Sub HandleDockControlClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs)

    End Sub

    ''' <summary>
    ''' Defaults are written before the table is read, so a target with no row, or one whose load
    ''' fails early, still shows a complete set of values.
    ''' </summary>
    Private Sub SendPositionUpdate(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim s As Long

        Randomize()
        ' The upper bound is exclusive, so s runs from 990000000 to 999999998 and always has the
        ' 9 digits of an MMSI. Mid therefore keeps the whole number, e.g. 991234567.
        s = New Random().Next(990000000, 999999999)

        tbCallSign.Text = ""
        tbMMSI.Text = Mid(s.ToString(), 1, 9)
        tbName.Text = Me.TabText
        tbDimA.Text = CStr(14)
        tbDimB.Text = CStr(1)
        tbDimC.Text = CStr(1)
        tbDimD.Text = CStr(3)
        cmbPositionAccuracy.SelectedIndex = 0
        cmbPositionDevice.SelectedIndex = 0
        cmbTypeOfCargo.SelectedIndex = 0
        cmbTypeOfShip.SelectedIndex = 0

        ' An empty tab title would be used as the IMO key, so the lookup is skipped and the form
        ' keeps its generated defaults.
        If Me.TabText <> "" Then
            Call LoadTargetRows()
        End If
    End Sub

    Private Sub LoadTargetRows()
        Dim row As dsTargets.dtTargetRow

        Try
            ' The filter compares the IMO column with the tab title as a quoted string literal. It
            ' returns every matching row, and only the first one is used.
            Dim rows As dsTargets.dtTargetRow() = CType(AisInstrumentData.BridgeUtilities.TargetsTable.Select("[" & AisInstrumentData.BridgeUtilities.TargetsTable.tbIMO_NoColumn.ColumnName & "] = '" & Me.TabText & "'"), dsTargets.dtTargetRow())

            If rows.Length > 0 Then
                row = rows(0)

                ' The first match is compared with the tab title again using VB string equality. A
                ' mismatch is treated the same as no match at all.
                If row.tbIMO_No <> Me.TabText Then
                    Throw New System.Exception("No target data found!" & Chr(13) & Chr(10) &
                                               "Please restart the program.")
                End If

                tbMMSI.Text = row.tbMMSI
                tbCallSign.Text = row.tbCallSign
                tbName.Text = row.tbName
                tbDimA.Text = row.tbDim_A
                tbDimB.Text = row.tbDim_B
                tbDimC.Text = row.tbDim_C
                tbDimD.Text = row.tbDim_D

                ' Type of ship and type of cargo fall back to index 0 when their columns are null.
                ' The columns read directly below have no such fallback.
                If row.IscmbTypeOfShipNull() Then
                    cmbTypeOfShip.SelectedIndex = 0
                Else
                    cmbTypeOfShip.SelectedIndex = row.cmbTypeOfShip
                End If

                If row.IscmbTypeOfCargoNull() Then
                    cmbTypeOfCargo.SelectedIndex = 0
                Else
                    cmbTypeOfCargo.SelectedIndex = row.cmbTypeOfCargo
                End If

                chkRAIM.Checked = row.chkRAIM
                chkUnitFlag.Checked = row.chkClassB_Unit
                chkDisplayFlag.Checked = row.chkClassB_Display
                chkDscFlag.Checked = row.chkClassB_DSC
                chkBandFlag.Checked = row.chkClassB_Band
                chkMsg22Flag.Checked = row.chkClassB_Msg22
                chkAssignedModeFlag.Checked = row.chkAssignedMode
                chkDTE.Checked = row.chkDTE
                chkMsg18Xmit.Checked = row.chkMsg18Xmit
                chkMsg19Xmit.Checked = row.chkMsg19Xmit
                chkMsg24Xmit.Checked = row.chkMsg24Xmit
                chkMsg14Xmit.Checked = row.chkMsg14Xmit
                tbSafetyMessage.Text = row.tbMsg14SafetyMessage
                tbVendorId.Text = row.tbVendorId
                ' Unlike the ship and cargo boxes, these two indexes are assigned without a null
                ' check. The stored value must be a valid index for its combo box.
                cmbPositionDevice.SelectedIndex = row.cmbPositionDevice
                cmbPositionAccuracy.SelectedIndex = row.cmbPositionAccuracy
                tbDraught.Text = row.tbDraught

                If row.IschkOwnShipNull() Then
                    chkOwnShip.Checked = False
                Else
                    chkOwnShip.Checked = row.chkOwnShip
                End If

                ' A null radar TLL or TTM flag leaves its check box cleared. A stored value is
                ' converted with CBool before it is assigned.
                If row.IschkRadarTLLNull() Then
                    TllCheck.Checked = False
                Else
                    TllCheck.Checked = CBool(row.chkRadarTLL)
                End If

                If row.IschkRadarTTMNull() Then
                    TtmCheck.Checked = False
                Else
                    TtmCheck.Checked = CBool(row.chkRadarTTM)
                End If
            Else
                Throw New System.Exception("No target data found!" & Chr(13) & Chr(10) &
                                           "Please restart the program.")
            End If

        Catch ex As System.Exception
            ' Every exception in the load, including the two thrown above, ends here. Fields
            ' assigned before the failure keep their loaded values, and the rest keep the
            ' defaults.
            MessageBox.Show("Error LoadNodeData method: " + ex.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
