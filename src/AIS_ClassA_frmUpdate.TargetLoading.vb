' Fills the target-detail form for a Class A AIS target. RefreshTargetInfo first resets every
' field to generated or fixed defaults and then, when TargetName is not empty, calls
' LoadTargetRows to overwrite those defaults from the matching row of the shared targets table.
' Any lookup failure is reported in a message box, so the form keeps whatever values were already
' set.
Imports SharedDataUtilities

Partial Public Class AIS_ClassA_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub HandleDockControlClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs)

    End Sub

    ''' <summary>
    ''' Runs the reset first so that a blank TargetName, or a failed load, still leaves every field
    ''' with a value.
    ''' </summary>
    Private Sub RefreshTargetInfo(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim randNumber As Long

        Randomize()
        Dim prng As New Random
        ' Random.Next excludes its upper bound, so this returns 9900000 to 9999998, always seven
        ' digits.
        randNumber = prng.Next(9900000, 9999999)

        ' Rnd returns a Single in [0,1); padding with zeros and taking nine characters from
        ' position 3 skips the leading "0.". For example, 0.7055475 becomes "0.7055475000000000",
        ' which gives "705547500".
        Me.tbMmsi.Text = Mid(Rnd() & "000000000", 3, 9)
        Me.tbCallSign.Text = ""
        Me.tbImoNumber.Text = Mid(randNumber.ToString, 1, 7)
        Me.tbName.Text = Me.TargetName
        Me.tbDestination.Text = ""
        Me.tbDraught.Text = CStr(50)
        Me.tbDimA.Text = CStr(80)
        Me.tbDimB.Text = CStr(20)
        Me.tbDimC.Text = CStr(5)
        Me.tbDimD.Text = CStr(15)

        Me.cmbPositionAccuracy.SelectedIndex = 0
        Me.cmbPositionDevice.SelectedIndex = 0
        Me.cmbTypeOfCargo.SelectedIndex = 0
        Me.cmbTypeOfShip.SelectedIndex = 0

        If Me.TargetName <> "" Then
            LoadTargetRows()
        End If

    End Sub

    Private Sub LoadTargetRows()
        Try
            ' Filters the typed targets table on its ID column equal to TargetName, then casts the
            ' result to typed rows so the named columns can be read.
            Dim targets() As dsTargets.dtTargetRow = CType(AisInstrumentData.BridgeUtilities.TargetsTable.Select("[" & CType(AisInstrumentData.BridgeUtilities.TargetsTable, dsTargets.dtTargetDataTable).IDColumn.ColumnName & "] = '" & Me.TargetName & "'"), dsTargets.dtTargetRow())
            If targets.Length > 0 Then
                Dim ac As dsTargets.dtTargetRow = targets(0)

                ' A row whose ID differs from TargetName is treated the same as no match. Both
                ' throws land in the Catch below.
                If ac.ID <> Me.TargetName Then
                    Throw New Exception("Target not found")
                End If

                Me.tbMmsi.Text = Mid(ac.tbMMSI, 1, 9)
                Me.tbCallSign.Text = ac.tbCallSign
                Me.tbImoNumber.Text = ac.ID
                Me.tbName.Text = ac.tbName

                Me.tbDimA.Text = ac.tbDim_A
                Me.tbDimB.Text = ac.tbDim_B
                Me.tbDimC.Text = ac.tbDim_C
                Me.tbDimD.Text = ac.tbDim_D

                Me.tbDestination.Text = ac.tbDestination
                ' When no ETA is stored, the date picker shows the current time.
                If ac.IsdtpETANull Then
                    Me.dtpEta.Value = CDate(Now.ToString)
                Else
                    Me.dtpEta.Value = CDate(ac.dtpETA)
                End If

                ' A null ship type or cargo type selects the first list entry, matching the reset
                ' defaults.
                If ac.IscmbTypeOfShipNull Then
                    Me.cmbTypeOfShip.SelectedIndex = 0
                Else
                    Me.cmbTypeOfShip.SelectedIndex = ac.cmbTypeOfShip
                End If

                If ac.IscmbTypeOfCargoNull Then
                    Me.cmbTypeOfCargo.SelectedIndex = 0
                Else
                    Me.cmbTypeOfCargo.SelectedIndex = ac.cmbTypeOfCargo
                End If

                Me.chkRaim.Checked = ac.chkRAIM
                Me.cmbPositionDevice.SelectedIndex = ac.cmbPositionDevice
                Me.cmbPositionAccuracy.SelectedIndex = ac.cmbPositionAccuracy
                Me.tbDraught.Text = ac.tbDraught

                If ac.IschkOwnShipNull Then
                    Me.chkOwnShip.Checked = False
                Else
                    Me.chkOwnShip.Checked = ac.chkOwnShip
                End If

                If ac.IschkRadarTLLNull Then
                    Me.chkTLL.Checked = False
                Else
                    Me.chkTLL.Checked = CBool(ac.chkRadarTLL)
                End If

                If ac.IschkRadarTTMNull Then
                    Me.chkTTM.Checked = False
                Else
                    Me.chkTTM.Checked = CBool(ac.chkRadarTTM)
                End If
            Else
                Throw New Exception("Target not found")
            End If
        Catch ex As Exception
            ' Fields assigned before the failure keep their loaded values. The rest keep the
            ' defaults from RefreshTargetInfo.
            MessageBox.Show("Error in AISTargetsCreator.populateFieldsForClassA" & ToErrorMessage(ex), "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try

    End Sub
End Class
