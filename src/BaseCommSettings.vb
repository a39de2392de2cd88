' A settings tab for serial ports and UDP targets, with its state held in shared BridgeUtilities
' tables and the shared port collection. On load it refreshes the ports, binds the grid to the
' comm settings table, copies each row onto the port of the same name, and restores the RTS
' handshake box from the first generic settings row. OK copies grid values onto the ports and
' saves them, reloads and reapplies them, rewrites the generic row, then checks the UDP rows. The
' instrument schema is saved and the tab closed only if every UDP row passes.
Imports AisInstrumentData

Partial Public Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub OnLoadSettings(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The port list is refreshed first because ApplyCommSettings matches settings rows against
        ' PortCollection by name.
        BridgeUtilities.RefreshPortList()

        ' Any exception from clearing or binding the grid is swallowed, and loading goes on.
        Try
            Me.CommSettingsGrid.Rows.Clear()
            Me.CommSettingsGrid.DataSource = BridgeUtilities.CommSettingsTable
        Catch ex As Exception
        End Try

        ApplyCommSettings()
        RefreshTitle()

        ' Only the first generic row is read. With no rows, the checkbox and FlowControlEnabled
        ' keep their current values.
        If BridgeUtilities.GenericCommSettingsTable.Rows.Count() > 0 Then
            genericSettingsRow = CType(BridgeUtilities.GenericCommSettingsTable.Rows(0), dsSettings.dtGenericCommSettingsRow)

            ' The flag is stored as text ("True"/"False", written by CStr in the OK handler), so a
            ' missing value counts as off and CBool parses the rest.
            If genericSettingsRow.chkHandShakingRTS Is Nothing Then
                Me.HandShakingCheckBox.Checked = False
                BridgeUtilities.FlowControlEnabled = False
            Else
                Me.HandShakingCheckBox.Checked = CBool(genericSettingsRow.chkHandShakingRTS)
                BridgeUtilities.FlowControlEnabled = CBool(genericSettingsRow.chkHandShakingRTS)
            End If
        End If

    End Sub

    Private Sub OnResetRequested(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadButton.Click
        ' Only the port list is refreshed. The grid is not rebound and no settings are reapplied
        ' here.
        BridgeUtilities.RefreshPortList()
    End Sub

    Friend Sub ApplyCommSettings()

        ' An empty settings table triggers SaveCommSettings before the loop.
        If BridgeUtilities.CommSettingsTable.Rows.Count() = 0 Then
            BridgeUtilities.SaveCommSettings()
        End If

        ' Each settings row is compared with every port by name. Ports without a row keep their
        ' values, and if two rows name one port, the later row wins.
        For Each commRow As DataRow In BridgeUtilities.CommSettingsTable.Rows

            'get the port that matches the settings row
            For Each currPort As IO.Ports.SerialPort In BridgeUtilities.PortCollection

                If currPort.PortName = commRow(Localization.ColumnNames.GetString(13130)) Then
                    currPort.BaudRate = CInt(commRow(Localization.ColumnNames.GetString(13150)))
                    currPort.DataBits = CInt(commRow(Localization.ColumnNames.GetString(13386)))
                    ' The columns hold the names the grid shows; their position in the name lists
                    ' is the enum value, as in UpdateComPortSettings.
                    currPort.Parity = CType(Array.IndexOf(CType(BridgeUtilities.Items, String()), CStr(commRow(Localization.ColumnNames.GetString(13424)))), IO.Ports.Parity)
                    currPort.StopBits = CType(Array.IndexOf(CType(BridgeUtilities.AlternateItems, String()), CStr(commRow(Localization.ColumnNames.GetString(13500)))), IO.Ports.StopBits)
                    ' Handshake comes from the shared flag rather than the row, so callers set
                    ' FlowControlEnabled before calling this.
                    currPort.Handshake = If(BridgeUtilities.FlowControlEnabled, IO.Ports.Handshake.RequestToSend, IO.Ports.Handshake.None)
                End If

            Next

        Next

        Try
            'for each row in the grid
            For Each rowComm As System.Windows.Forms.DataGridViewRow In Me.CommSettingsGrid.Rows

                ' The grid row index also indexes PortCollection, so rows and ports are taken to
                ' be in the same order. The property is read by name through late binding.
                If CBool(CallByName(BridgeUtilities.PortCollection(rowComm.Index), Localization.ColumnNames.GetString(13640), CallType.Get)) Then

                    Dim backColumnToSearch As New ArrayList

                    ' The port name is the key into DataSource, which yields the list of entries
                    ' shown in this row's cell.
                    backColumnToSearch = CType(BridgeUtilities.DataSource(CStr(CallByName(BridgeUtilities.PortCollection(rowComm.Index), Localization.ColumnNames.GetString(13130), CallType.Get))), ArrayList)

                    Dim finalStr As String = ""

                    ' Each entry is prefixed with the separator. With entries A and B and
                    ' separator S, this builds "SASB", which the Substring turns into "ASB".
                    For Each backColumn As String In backColumnToSearch
                        finalStr = finalStr & Localization.ColumnNames.GetString(8240) & backColumn
                    Next

                    ' The Substring drops the separator placed before the first entry. An empty
                    ' list throws here, and the catch below reports it.
                    rowComm.Cells(Localization.ColumnNames.GetString(13568)).Value = finalStr.Substring(Localization.ColumnNames.GetString(8240).Length)

                    ' Every cell of a matched row becomes read-only and is recoloured, locking the
                    ' whole row.
                    For Each CellMod As DataGridViewCell In rowComm.Cells

                        CellMod.ReadOnly = True
                        CellMod.Style.BackColor = Constants.Constants.READONLYCELLSCOLOR

                    Next

                End If

            Next
        Catch innerE As Exception
            ' The first failure stops the remaining rows and reports the exception message.
            MessageBox.Show(Localization.ColumnNames.GetString(13656) & innerE.Message)
        End Try

    End Sub

    Private Sub ValidateUdpRows(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click

        ' The grid is read into the ports before the list is refreshed and rebound. The flag is
        ' set before ApplyCommSettings so that the handshake follows the checkbox.
        UpdateComPortSettings()
        BridgeUtilities.RefreshPortList()
        Me.CommSettingsGrid.DataSource = BridgeUtilities.CommSettingsTable
        BridgeUtilities.FlowControlEnabled = Me.HandShakingCheckBox.Checked
        ApplyCommSettings()

        ' After clearing, exactly one generic row is added, which the load handler reads back as
        ' row 0.
        BridgeUtilities.GenericCommSettingsTable.Clear()

        Dim nwRow As dsSettings.dtGenericCommSettingsRow
        nwRow = CType(BridgeUtilities.GenericCommSettingsTable.NewRow(), dsSettings.dtGenericCommSettingsRow)
        nwRow.chkHandShakingRTS = CStr(Me.HandShakingCheckBox.Checked)
        BridgeUtilities.GenericCommSettingsTable.Rows.Add(nwRow)

        ' Port settings and the generic row are already in place before this loop, so an early
        ' exit leaves them applied but skips saving the schema and closing.
        For Each udpRow As dsSettings.dtUDPsettingsRow In BridgeUtilities.UdpSettingsTable.Rows

            If IsNothing(udpRow.tbIPaddress) Or udpRow.tbIPaddress = String.Empty Then
                Continue For
            End If

            If Not BridgeUtilities.IsValidIpAddress(udpRow.tbIPaddress) Then
                MessageBox.Show(Localization.ColumnNames.GetString(13770) & udpRow.Tag & Localization.ColumnNames.GetString(13820), Localization.ColumnNames.GetString(13856))
                Exit Sub
            End If

            If Not IsNumeric(udpRow.tbRemotePort) Then
                MessageBox.Show(Localization.ColumnNames.GetString(13896) & udpRow.Tag & Localization.ColumnNames.GetString(13820), Localization.ColumnNames.GetString(13856))
                Exit Sub
            End If

            ' A row with an address and port but no TTL counts as valid and skips the TTL checks.
            If IsNothing(udpRow.tbTTL) Or udpRow.tbTTL = String.Empty Then
                Continue For
            End If

            If Not IsNumeric(udpRow.tbTTL) Then
                MessageBox.Show(Localization.ColumnNames.GetString(14026) & udpRow.Tag & Localization.ColumnNames.GetString(13820), Localization.ColumnNames.GetString(13856))
                Exit Sub
            End If

            ' A TTL such as "300" fails with the same message as a non-numeric one, while "255"
            ' passes.
            If CDbl(udpRow.tbTTL) > 255 Then
                MessageBox.Show(Localization.ColumnNames.GetString(14026) & udpRow.Tag & Localization.ColumnNames.GetString(13820), Localization.ColumnNames.GetString(13856))
                Exit Sub
            End If

        Next

        ' Only settings that passed the checks reach the settings file.
        BridgeUtilities.SaveInstrumentSchema()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Each grid row's values are copied onto the serial port with the same name, and the settings
    ''' are then saved.
    ''' </summary>
    Public Sub UpdateComPortSettings()

        ' There are five parity names and four stop-bit names. An entry's index becomes the enum
        ' value, so the name at index 2 maps to Parity value 2.
        Dim parityValues As String() = New String() {Localization.ColumnNames.GetString(13440), Localization.ColumnNames.GetString(13452), Localization.ColumnNames.GetString(13462), Localization.ColumnNames.GetString(13474), Localization.ColumnNames.GetString(13486)}

        Dim stopBitsValues As String() = New String() {Localization.ColumnNames.GetString(13440), Localization.ColumnNames.GetString(13520), Localization.ColumnNames.GetString(13558), Localization.ColumnNames.GetString(13530)}

        'for each row in the grid
        Dim rowComm As System.Windows.Forms.DataGridViewRow

        For Each rowComm In Me.CommSettingsGrid.Rows

            'get the info of the port
            Dim currPort As IO.Ports.SerialPort

            For Each currPort In BridgeUtilities.PortCollection

                ' Ports are matched by the name in the row, not by row position.
                If currPort.PortName = rowComm.Cells(Localization.ColumnNames.GetString(13130)).Value Then
                    currPort.BaudRate = CInt(rowComm.Cells(Localization.ColumnNames.GetString(13150)).Value)
                    currPort.DataBits = CInt(rowComm.Cells(Localization.ColumnNames.GetString(13386)).Value)
                    currPort.Parity = CType(Array.IndexOf(parityValues, CStr(rowComm.Cells(Localization.ColumnNames.GetString(13424)).Value)), IO.Ports.Parity)
                    currPort.StopBits = CType(Array.IndexOf(stopBitsValues, CStr(rowComm.Cells(Localization.ColumnNames.GetString(13500)).Value)), IO.Ports.StopBits)
                End If

            Next

        Next

        ' Saving runs once after all rows are applied. Handshake is not set here.
        BridgeUtilities.SaveCommSettings()

    End Sub

End Class
