' Handles a targets grid and a port list. Selecting a grid row looks up the matching target in the
' shared targets table and copies its fields into text boxes on the main form. Clicks on cells
' outside column 0 are routed to the edit handler, and the select and unselect buttons call the
' edit-selected and delete-matching helpers. A separate helper fills a combo box from the shared
' UDP settings table.
Imports System.Xml.Serialization
Imports System.Windows.Forms

Imports BitStreamLib.BinaryStream
Imports BitStreamLib
Imports AisInstrumentData

Partial Public Class BaseSelectTargets
    Inherits TD.SandDock.UserTabbedDocument



#Region "Form objects"

#End Region


    ''' <summary>
    ''' A negative index does nothing. Otherwise it records the index, selects that grid row, then
    ''' fills the form; any exception in the fill is swallowed.
    ''' </summary>
    Private Sub LoadTargetsForRow(ByVal dgvTargets As DataGridView, ByVal index As Integer)
        Dim target() As dsTargets.dtTargetRow
        Dim f As frmMain

        If (index >= 0) Then
            Me._selectedRowIndex = index
            dgvTargets.Rows(index).Selected = True
            Try
                ' Column 1 holds the IMO number (the key), which is joined into the Select filter as
                ' it stands. A missing or non-numeric value makes the lookup fail and ends the fill.
                Dim mmsi As String = CStr(dgvTargets.Rows(index).Cells(1).Value)
                Me._currentTarget = CStr(dgvTargets.SelectedCells(2).Value)
                target = BridgeUtilities.TargetsTable.Select("[" & BridgeUtilities.TargetsTable.tbIMO_NoColumn.ColumnName & "]=" & mmsi)

                f = My.Forms.frmMain

                f.txtClass.Text = target(0).Type
                f.txtDestMMSI.Text = target(0).tbMMSI
                f.txtCallSign.Text = target(0).tbCallSign
                f.txtIMO.Text = target(0).tbIMO_No
                f.txtName.Text = target(0).TbName
                f.txtDraught.Text = target(0).tbDraught
                f.txtShiptype.Text = target(0).Shiptype
                ' Mid from position 5 drops the first four characters of the filter list entry, so
                ' an entry "0001Tanker" shows as "Tanker"; the same applies to the position device
                ' and navigation status.
                f.txtCargoType.Text = Mid(CStr(Me._otherFilterList(target(0).cmbTypeOfCargo)), 5)
                f.txtPosDevice.Text = Mid(CStr(Me._classBFilterList(target(0).cmbPositionDevice)), 5)
                f.txtDestination.Text = target(0).tbDestination
                ' Val yields 0 for an empty or non-numeric leading value, so such an ETA shows as
                ' blank rather than raw text.
                If Val(target(0).dtpETA) = 0 Then
                    f.txtEta.Text = ""
                Else
                    f.txtEta.Text = target(0).dtpETA
                End If
                ' Unlike the cargo and position device lookups, the navigation status is converted
                ' to Integer before it indexes its list.
                f.txtNavStatus.Text = Mid(CStr(Me._classAFilterList(CInt(target(0).cmbNavStatus))), 5)
                f.txtLat.Text = target(0).Latitude
                f.txtLong.Text = target(0).Longitude
                f.txtMotion.Text = target(0).tbCOG
                f.txtSpeed.Text = target(0).tbSOG
                f.txtHeading.Text = target(0).tbHDG
                f = Nothing

            Catch ex As Exception

            End Try

        End If

    End Sub

    Private Sub OnTargetsCellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' A click in column 0 never reaches the edit handler; other columns call it with Nothing
        ' for both sender and arguments.
        If e.ColumnIndex <> 0 Then
            OnEditClick(Nothing, Nothing)
        End If
    End Sub

    Private Sub OnSelectAllClick(ByVal sender As Object, ByVal e As System.EventArgs)
        EditSelectedTarget()
    End Sub

    Private Sub OnUnselectAllClick(ByVal sender As Object, ByVal e As System.EventArgs)
        DeleteMatchingTargets()
    End Sub

    Private Sub OnTargetsCellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Dim columnIndex As Integer = e.ColumnIndex
    End Sub

    ''' <summary>
    ''' Adds the first field of each enabled UDP row (one with an address) and returns the same
    ''' combo. With no rows, nothing is added.
    ''' </summary>
    Public Function cPortComboAddUDP(ByVal combo As ComboBox) As ComboBox
        Dim current As dsSettings.dtUDPsettingsRow
        Dim i As Integer

        If BridgeUtilities.UdpSettingsTable.Count > 0 Then
            Try
                For i = 0 To (BridgeUtilities.UdpSettingsTable.Count - 1)
                    current = BridgeUtilities.UdpSettingsTable(i)
                    If current.tbIPaddress <> "" Then
                        ' Adds the value of column 0 of the settings row, not the address that was
                        ' tested.
                        combo.Items.Add(current(0))
                    End If
                Next

            Catch ex As Exception
                ' Items already added before the exception stay in the list; only the display text
                ' changes.
                combo.Text = "No port available"
            End Try
        End If
        Return combo

    End Function

End Class
