Partial Public Class AIS_ClassB_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents chkTTM As System.Windows.Forms.CheckBox
    Friend WithEvents chkTLL As System.Windows.Forms.CheckBox

    Private Sub HandleDockControlClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs)

    End Sub

    ''' <summary>
    ''' Resets every field to defaults, then overwrites them from the stored target when the tab has
    ''' a name. If loading fails, the defaults stay in place.
    ''' </summary>
    Private Sub SendPositionUpdate(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim s As Long

        Randomize()
        ' The upper bound is exclusive, so s runs from 9900000 to 9999998 and always has 7 digits.
        ' Mid therefore keeps the whole number, e.g. 9912345 gives "9912345".
        s = New Random().Next(9900000, 9999999)

        tbCallSign.Text = ""
        tbMMSI.Text = Mid(s.ToString(), 1, 7)
        tbName.Text = Me.TabText
        tbDimA.Text = CStr(14)
        tbDimB.Text = CStr(1)
        tbDimC.Text = CStr(1)
        tbDimD.Text = CStr(3)
        cmbPositionAccuracy.SelectedIndex = 0
        cmbPositionDevice.SelectedIndex = 0
        cmbTypeOfCargo.SelectedIndex = 0
        cmbTypeOfShip.SelectedIndex = 0

        If Me.TabText <> "" Then
            Call LoadTargetRows()
        End If
    End Sub

    Private Sub LoadTargetRows()
        Dim row As dsTargets.dtTargetRow

        Try
            ' Only the first matching row is used.
            Dim rows As dsTargets.dtTargetRow() = CType(AisInstrumentData.BridgeUtilities.TargetsBackup.Select("" & Me.TabText), dsTargets.dtTargetRow())

            If rows.Length > 0 Then
                row = rows(0)

                ' A first row whose IMONumber differs from the tab text is treated the same as no
                ' row at all.
                If row.IMONumber <> Me.TabText Then
                    Throw New System.Exception("No target data found!" & Chr(13) & Chr(10) &
                                               "Please restart the program.")
                End If

                tbMMSI.Text = row.IMONumber
                tbCallSign.Text = row.CallSign
                tbName.Text = row.TargetName
                tbDimA.Text = row.DimA
                tbDimB.Text = row.DimB
                tbDimC.Text = row.DimC
                tbDimD.Text = row.DimD

                If row.IsTypeOfShipNull() Then
                    cmbTypeOfShip.SelectedIndex = 0
                Else
                    ' The stored value is used directly as the item index. An index outside the
                    ' list throws, the Catch reports it, and the fields after this point keep
                    ' their earlier values.
                    cmbTypeOfShip.SelectedIndex = row.TypeOfShip
                End If

                If row.IsTypeOfCargoNull() Then
                    cmbTypeOfCargo.SelectedIndex = 0
                Else
                    cmbTypeOfCargo.SelectedIndex = row.TypeOfCargo
                End If

                chkRAIM.Checked = row.RAIM
                chkUnitFlag.Checked = row.ClassBUnit
                chkDisplayFlag.Checked = row.ClassBDisplay
                chkDscFlag.Checked = row.ClassBDSC
                chkBandFlag.Checked = row.ClassBBand
                chkMsg22Flag.Checked = row.ClassBMsg22
                chkAssignedModeFlag.Checked = row.AssignedMode
                chkDTE.Checked = row.DTE
                chkMsg18Xmit.Checked = row.Msg18Xmit
                chkMsg19Xmit.Checked = row.Msg19Xmit
                chkMsg24Xmit.Checked = row.Msg24Xmit
                chkMsg14Xmit.Checked = row.Msg14Xmit
                tbSafetyMessage.Text = row.Msg14SafetyMessage
                tbVendorId.Text = row.VendorId
                cmbPositionDevice.SelectedIndex = row.PositionDevice
                cmbPositionAccuracy.SelectedIndex = row.PositionAccuracy
                tbDraught.Text = row.Draught

                ' A null flag shows as unchecked rather than failing the load.
                If row.IsOwnShipNull() Then
                    chkOwnShip.Checked = False
                Else
                    chkOwnShip.Checked = row.OwnShip
                End If

                If row.IsRadarTLLNull() Then
                    chkTLL.Checked = False
                Else
                    chkTLL.Checked = CBool(row.RadarTLL)
                End If

                If row.IsRadarTTMNull() Then
                    chkTTM.Checked = False
                Else
                    chkTTM.Checked = CBool(row.RadarTTM)
                End If
            Else
                Throw New System.Exception("No target data found!" & Chr(13) & Chr(10) &
                                           "Please restart the program.")
            End If

        Catch ex As System.Exception
            ' Every failure, including a missing target, ends in this one message. Fields set
            ' before the failure are not rolled back.
            MessageBox.Show("Error LoadNodeData method: " + ex.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
