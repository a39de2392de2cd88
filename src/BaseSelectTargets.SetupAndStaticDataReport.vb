' Hosts the targets-manager tab, whose state is the targets table in BridgeUtilities, shared by
' the grid, the select and unselect handlers and the XML targets file. The constructor wires the
' buttons, grid and port combo to their handlers. RefreshTargetsGrid loads the file only into an
' empty table, and WriteTargetsFile commits the table and saves it back with its schema. A non-UDP
' choice in the port combo sets TargetId, which BuildType24Message then uses to send both parts of
' an AIS type 24 static report for a row. Closing the tab stores the current port index, saves the
' instrument schema and re-enables the menu entry that reopens the panel.
Imports TD.SandDock
Imports System.Data.SqlTypes
Imports BitStream
Imports System.Data.SqlClient
Imports System.Text
Imports AisInstrumentData

Partial Public Class BaseSelectTargets
    Inherits TD.SandDock.UserTabbedDocument
    Private _initialized As Boolean = False
    Private prSentList As System.Collections.ArrayList = New System.Collections.ArrayList
    Private _classAFilterList As System.Collections.ArrayList = New System.Collections.ArrayList
    Private _classBFilterList As System.Collections.ArrayList = New System.Collections.ArrayList

    Public Sub New()
        ' Controls must exist before any AddHandler below can attach to them. The grid gets both a
        ' single-click and a double-click handler.
        InitializeControls()
        AddHandler Me.Load, AddressOf LoadSettings
        AddHandler cmbSelectedPort.SelectionChangeCommitted, AddressOf ShowSelectedPort
        AddHandler btnAddClassA.Click, AddressOf OnAddClassAClick
        AddHandler btnAddClassB.Click, AddressOf OnAddClassBClick
        AddHandler btnEdit.Click, AddressOf OnEditClick
        AddHandler dgvTargets.CellDoubleClick, AddressOf OnTargetsCellClick
        AddHandler ToolStripMenuItem1.Click, AddressOf OnSelectAllClick
        AddHandler btnDelete.Click, AddressOf OnDeleteClicked
        AddHandler ToolStripMenuItem2.Click, AddressOf OnUnselectAllClick
        AddHandler btnSelectAll.Click, AddressOf EnableTargetRows
        AddHandler btnUnselectAll.Click, AddressOf DisableTargetRows
        AddHandler btnCreateTargets.Click, AddressOf OnCreateTargetsClick
        AddHandler dgvTargets.CellClick, AddressOf OnTargetCellClick
    End Sub

    ''' <summary>
    ''' Commits the targets table's pending changes (deleted rows leave it) and writes the targets
    ''' file from it, the file BridgeUtilities.LoadTargetRows writes.
    ''' </summary>
    Private Sub WriteTargetsFile()
        BridgeUtilities.TargetsTable.AcceptChanges()
        ' Writing the schema lets RefreshTargetsGrid read the file back with
        ' XmlReadMode.ReadSchema and rebuild the typed columns.
        BridgeUtilities.TargetsDataSet.WriteXml(BridgeUtilities.AppDataDirectory.FullName & ResourceStrings.StringTable.GetString(27388), XmlWriteMode.WriteSchema)
    End Sub

    ''' <summary>
    ''' Refreshes the grid; when the targets table is still empty (the manager's first load), it is
    ''' first read from the targets file WriteTargetsFile writes, if there is one.
    ''' </summary>
    Private Sub RefreshTargetsGrid()
        Dim targetsFile As String = BridgeUtilities.AppDataDirectory.FullName & ResourceStrings.StringTable.GetString(27388)
        ' Reading only into an empty table keeps rows already in memory from being overwritten or
        ' duplicated on later refreshes.
        If BridgeUtilities.TargetsTable.Rows.Count = 0 AndAlso IO.File.Exists(targetsFile) Then
            BridgeUtilities.TargetsDataSet.ReadXml(targetsFile, XmlReadMode.ReadSchema)
            ' Without this, rows loaded from the file would count as Added, and the next
            ' AcceptChanges or write would treat them as pending edits.
            BridgeUtilities.TargetsTable.AcceptChanges()
        End If
        RefreshTargets()
    End Sub

    ''' <summary>Claims the chosen serial port (its index in PortCollection) for the owner tag.</summary>
    Private Function PrepareTargets(ByVal portIndex As Integer, ByVal ownerTag As String) As Boolean
        Return BridgeUtilities.OpenPort(portIndex, ownerTag)
    End Function

    ''' <summary>Releases the port PrepareTargets claimed; UDP (9999) claimed none.</summary>
    Private Sub FinishTargets(ByVal portIndex As Integer, ByVal ownerTag As String)
        ' Only a real port index is released. Calling ClosePort with 9999 would ask for a port
        ' that PrepareTargets never opened.
        If portIndex <> 9999 Then BridgeUtilities.ClosePort(portIndex, ownerTag)
    End Sub

    ''' <summary>
    ''' Builds both parts of an AIS type 24 static-data report for one target row and sends each
    ''' sentence through the send path, part A first, then part B.
    ''' </summary>
    Private Sub BuildType24Message(ByVal row As dsTargets.dtTargetRow)
        Dim msg24A As clsBinaryAISMessage.aismsg_24A
        Dim msg24B As clsBinaryAISMessage.aismsg_24B
        Dim encodedMsg As String = ""
        Dim encodestring As String = ""
        Dim myNMEASentence As String = ""

        ' The counter goes up once per call, for the row as a whole, not once per part.
        _errorCount += 1

        msg24A = New clsBinaryAISMessage.aismsg_24A
        With msg24A
            .msgid = 24
            .repeat = 0
            .userid = CUInt(Val(row.tbMMSI))
            .partnumber = 0
            ' Mid takes at most the first 20 characters and PadRight fills the rest with spaces,
            ' so "ABC" becomes "ABC" followed by 17 spaces. Val gives 0 for a non-numeric MMSI.
            .name = Mid(row.tbName, 1, 20).PadRight(20, " ")
        End With

        msg24B = New clsBinaryAISMessage.aismsg_24B
        With msg24B
            .msgid = 24
            .repeat = 0
            .userid = CUInt(Val(row.tbMMSI))
            .partnumber = 1
            .type_of_ship = CByte(Val(row.ShipType))
            ' Above 60 the cargo value is added to the ship type. For example, ShipType 70 with
            ' cargo 3 gives 73. If the sum goes above 255, CByte throws OverflowException.
            If Val(row.ShipType) > 60 Then
                .type_of_ship += CByte(Val(row.cmbTypeOfCargo))
            End If
            If Len(row.tbVendorId) <= 0 Then
                .vendorid = ""
            Else
                .vendorid = row.tbVendorId
            End If
            ' An empty call sign stays empty. Any other is cut or padded to exactly 7 characters,
            ' like the name.
            If Len(row.tbCallSign) <= 0 Then
                .call_sign = ""
            Else
                .call_sign = Mid(row.tbCallSign, 1, 7).PadRight(7, " ")
            End If
            ' Bow and stern are converted with CUShort, and port and starboard with the narrower
            ' CByte, so those two fail above 255.
            .bow = CUShort(Val(row.tbDim_A))
            .stern = CUShort(Val(row.tbDim_B))
            .port = CByte(Val(row.tbDim_C))
            .starboard = CByte(Val(row.tbDim_D))
            .spare = 0
        End With

        Dim myAISMessage As New clsBinaryAISMessage
        encodedMsg = myAISMessage.At_sbGetBinaryMessage(msg24A)

        encodestring = ""
        Dim tmpSb As New System.Text.StringBuilder

        tmpSb.Append(encodestring)
        ' The sentence ends up as "1," followed by at most the first 40 characters of the
        ' encoding, then ",0". Anything past 40 characters is dropped.
        tmpSb.Append("1,")
        tmpSb.Append("")
        tmpSb.Append(Mid(encodedMsg, 1, 40))
        tmpSb.Append(",0")

        myNMEASentence = tmpSb.ToString

        ' Both parts are sent through the current TargetId, the chosen port.
        BridgeUtilities.RunPortLoop(Nothing, TargetId, myNMEASentence, True)

        ' The same clsBinaryAISMessage instance encodes part B only after part A has been sent, so
        ' the two parts always go out in order.
        encodedMsg = myAISMessage.At_sbGetBinaryMessage(msg24B)

        encodestring = ""
        Dim tmpSb2 As New System.Text.StringBuilder

        tmpSb2.Append(encodestring)
        tmpSb2.Append("1,")
        tmpSb2.Append("")
        tmpSb2.Append(Mid(encodedMsg, 1, 40))
        tmpSb2.Append(",0")

        myNMEASentence = tmpSb2.ToString

        BridgeUtilities.RunPortLoop(Nothing, TargetId, myNMEASentence, True)
    End Sub

    Public Function SetInitialPosition() As Object
        ' This needs at least one general-settings row, because Rows(0) throws on an empty table.
        Dim settingsRow As dsSettings.dtGeneralSettingsRow = CType(BridgeUtilities.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        Dim latitude As Decimal = CDec(settingsRow.tbInitLatPos)
        Dim longitude As Decimal = CDec(settingsRow.tbInitLonPos)
        Dim range As Decimal = CDec(Val(settingsRow.udInitRange))
        ' A range below 1, including the 0 that Val gives for non-numeric text, becomes 10. For
        ' example, 0.5 becomes 10.
        If range < 1D Then
            range = 10
        End If
        Return BridgeUtilities.CalculateDestinationPoint(latitude, longitude, range)
    End Function

    Private Sub ShowSelectedPort(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim settingsIndex As Integer
        Dim udpRow As dsSettings.dtUDPsettingsRow
        Dim udpText As System.Text.StringBuilder
        Dim portText As System.Text.StringBuilder

        If cmbSelectedPort.Text.StartsWith(ResourceStrings.StringTable.GetString(8230)) Then
            ' The code treats the text as a three-character prefix followed by a UDP settings row
            ' number. A text of three or fewer characters maps to row 0. A four-character text
            ' ending in "2" selects row 2. A non-numeric tail makes CInt throw.
            If Len(cmbSelectedPort.Text) <= 3 Then
                settingsIndex = 0
            Else
                settingsIndex = CInt(Mid(cmbSelectedPort.Text, 4))
            End If
            udpRow = CType(BridgeUtilities.UdpSettingsTable.Rows(settingsIndex), dsSettings.dtUDPsettingsRow)
            udpText = New System.Text.StringBuilder
            ' The IP address, remote port and local port are joined with empty separators into the
            ' label.
            udpText.Append(udpRow.tbIPaddress)
            udpText.Append("")
            udpText.Append(udpRow.tbRemotePort)
            udpText.Append("")
            udpText.Append(udpRow.tbLocalPort)
            lblPortParameters.Text = udpText.ToString
        Else
            ' TargetId is the shared state that BuildType24Message later sends through, so this
            ' branch decides the port for every following send.
            TargetId = CInt(CallByName(sender, "", CallType.Get))
            portText = New System.Text.StringBuilder
            portText.Append(CallByName(BridgeUtilities.PortCollection(TargetId), "", CallType.Get).ToString())
            portText.Append("")
            portText.Append(CallByName(BridgeUtilities.PortCollection(TargetId), "", CallType.Get).ToString())
            portText.Append("")
            portText.Append(CallByName(BridgeUtilities.PortCollection(TargetId), "", CallType.Get).ToString())
            portText.Append("")
            portText.Append(CallByName(BridgeUtilities.PortCollection(TargetId), "", CallType.Get).ToString())
            lblPortParameters.Text = portText.ToString
        End If
    End Sub

    Private Sub HandleEmptyEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
    End Sub

    Private Sub OnDockControlClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles MyBase.Closing
        ' The port index is stored only when a comm-settings row exists, before the schema is
        ' saved, so the save includes it.
        If BridgeUtilities.GenericCommSettingsTable.Rows.Count > 0 Then
            BridgeUtilities.GenericCommSettingsTable.Rows(0)(BridgeUtilities.GenericCommSettingsTable.CurrentPortIndexColumn) = BridgeUtilities.CurrentPortSetting
        End If
        BridgeUtilities.SaveInstrumentSchema()
        ' The menu item is re-enabled so that the panel can be reopened after it closes.
        My.Forms.frmMain.TargetsManagerPanelToolStripMenuItem.Enabled = True
        My.Forms.frmMain.dcSelectTargets.Close()
    End Sub

    Private Sub EnableTargetRows(ByVal sender As Object, ByVal e As System.EventArgs)
        For Each targetRow As dsTargets.dtTargetRow In BridgeUtilities.TargetsTable.Rows
            ' AcceptChanges after each flag change keeps the selection toggle from leaving rows
            ' marked Modified for the next commit or write.
            targetRow.chkSelect = True
            targetRow.AcceptChanges()
        Next
        ' DoEvents lets pending UI messages run before the grid is rebuilt from the table.
        Application.DoEvents()
        RefreshTargets()
    End Sub

    Private Sub DisableTargetRows(ByVal sender As Object, ByVal e As System.EventArgs)
        For Each targetRow As dsTargets.dtTargetRow In BridgeUtilities.TargetsTable.Rows
            targetRow.chkSelect = False
            targetRow.AcceptChanges()
        Next
        Application.DoEvents()
        RefreshTargets()
    End Sub

    Private Sub OnTargetCellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' The grid and the clicked row index are handed to LoadTargetsForRow. RowIndex is -1 when
        ' the header row is clicked.
        LoadTargetsForRow(Me.dgvTargets, e.RowIndex)
    End Sub
End Class
