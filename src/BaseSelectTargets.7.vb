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
        InitializeControls()
    End Sub

    ''' <summary>
    ''' Builds both parts of an AIS type 24 static-data report for one target row and adds each
    ''' sentence to the grid, part A first, then part B.
    ''' </summary>
    Private Sub BuildType24Message(ByVal row As dsTargets.dtTargetRow)
        Dim msg24A As clsBinaryAISMessage.aismsg_24A
        Dim msg24B As clsBinaryAISMessage.aismsg_24B
        Dim encodedMsg As String = ""
        Dim encodestring As String = ""
        Dim myNMEASentence As String = ""

        _errorCount += 1

        msg24A = New clsBinaryAISMessage.aismsg_24A
        With msg24A
            .msgid = 24
            .repeat = 0
            .userid = CUInt(Val(row.MMSI))
            .partnumber = 0
            ' The name is fixed at 20 characters: longer names are cut and shorter ones padded
            ' with spaces.
            .name = Mid(row.V_Name, 1, 20).PadRight(20, " ")
        End With

        msg24B = New clsBinaryAISMessage.aismsg_24B
        With msg24B
            .msgid = 24
            .repeat = 0
            .userid = CUInt(Val(row.MMSI))
            .partnumber = 1
            .type_of_ship = CByte(Val(row.ShipType))
            ' For ship types above 60 the cargo code is added to the type, e.g. type 70 with cargo
            ' 4 gives 74; a sum above 255 makes CByte throw an OverflowException.
            If Val(row.ShipType) > 60 Then
                .type_of_ship += CByte(Val(row.CargoType))
            End If
            If Len(row.VendorID) <= 0 Then
                .vendorid = ""
            Else
                .vendorid = row.VendorID
            End If
            ' An empty call sign stays empty; any other is cut or padded to 7 characters.
            If Len(row.CallSign) <= 0 Then
                .call_sign = ""
            Else
                .call_sign = Mid(row.CallSign, 1, 7).PadRight(7, " ")
            End If
            ' Val reads non-numeric text as 0, so such a dimension becomes 0; a negative or
            ' too-large value makes CUShort or CByte throw.
            .bow = CUShort(Val(row.ToBow))
            .stern = CUShort(Val(row.ToStern))
            .port = CByte(Val(row.ToPort))
            .starboard = CByte(Val(row.ToStarboard))
            .spare = 0
        End With

        Dim myAISMessage As New clsBinaryAISMessage
        encodedMsg = myAISMessage.At_sbGetBinaryMessage(msg24A)

        encodestring = ""
        Dim tmpSb As New System.Text.StringBuilder

        tmpSb.Append(encodestring)
        tmpSb.Append("1,")
        tmpSb.Append("")
        ' Only the first 40 characters of the encoded payload go into the sentence.
        tmpSb.Append(Mid(encodedMsg, 1, 40))
        tmpSb.Append(",0*")

        myNMEASentence = tmpSb.ToString

        ' Both parts are stored under the current TargetId, which in this class only
        ' UpdateStatusDisplay sets.
        ShipsList.sbSetItem(Me.DgSelectTargetsGrid, TargetId, myNMEASentence, True)

        encodedMsg = myAISMessage.At_sbGetBinaryMessage(msg24B)

        encodestring = ""
        Dim tmpSb2 As New System.Text.StringBuilder

        tmpSb2.Append(encodestring)
        tmpSb2.Append("1,")
        tmpSb2.Append("")
        tmpSb2.Append(Mid(encodedMsg, 1, 40))
        tmpSb2.Append(",0*")

        myNMEASentence = tmpSb2.ToString

        ShipsList.sbSetItem(Me.DgSelectTargetsGrid, TargetId, myNMEASentence, True)
    End Sub

    Public Function SetInitialPosition() As Object
        Dim settingsRow As dsSettings.dtGeneralSettingsRow = CType(BridgeUtilities.GeneralSource.Rows(0), dsSettings.dtGeneralSettingsRow)
        Dim latitude As Decimal = CDec(settingsRow.InitLatitudePos)
        Dim longitude As Decimal = CDec(settingsRow.InitLongitudePos)
        Dim range As Decimal = CDec(Val(settingsRow.InitRange))
        ' A range below 1, including a missing value that Val reads as 0, falls back to 10.
        If range < 1D Then
            range = 10
        End If
        Return CalculateRangeResult(latitude, longitude, range)
    End Function

    Private Sub UpdateStatusDisplay(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim settingsIndex As Integer
        Dim udpRow As dsSettings.dtUDPsettingsRow
        Dim udpText As System.Text.StringBuilder
        Dim portText As System.Text.StringBuilder

        If cboPort.Text.StartsWith("") Then
            ' Names of three characters or fewer select settings row 0; longer names use the
            ' number after the third character, e.g. "UDP2" selects row 2.
            If Len(cboPort.Text) <= 3 Then
                settingsIndex = 0
            Else
                settingsIndex = CInt(Mid(cboPort.Text, 4))
            End If
            udpRow = CType(BridgeUtilities.SettingsBackupPath.Rows(settingsIndex), dsSettings.dtUDPsettingsRow)
            udpText = New System.Text.StringBuilder
            udpText.Append(udpRow.RemoteIP)
            udpText.Append("")
            udpText.Append(udpRow.RemotePort)
            udpText.Append("")
            udpText.Append(udpRow.LocalPort)
            lblPortParameters.Text = udpText.ToString
        Else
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
        ' The port setting is written only when a first row exists, so an empty table is skipped.
        If BridgeUtilities.GenericCommSource.Rows.Count > 0 Then
            BridgeUtilities.GenericCommSource.Rows(0)("") = BridgeUtilities.CurrentPortSetting
        End If
        ShutdownSharedState()
        My.Forms.frmMain.TargetsManagerPanelToolStripMenuItem.Enabled = True
        My.Forms.frmMain.dcSelectTargets.Close()
    End Sub

    Private Sub EnableTargetRows(ByVal sender As Object, ByVal e As System.EventArgs)
        For Each targetRow As dsTargets.dtTargetRow In BridgeUtilities.TargetsBackup.Rows
            targetRow.Enabled = True
            ' AcceptChanges commits each change, so the rows do not show as modified afterwards.
            targetRow.AcceptChanges()
        Next
        ' Lets pending window messages run before the grid is refreshed.
        Application.DoEvents()
        RefreshTargetGrid()
    End Sub

    Private Sub DisableTargetRows(ByVal sender As Object, ByVal e As System.EventArgs)
        For Each targetRow As dsTargets.dtTargetRow In BridgeUtilities.TargetsBackup.Rows
            targetRow.Enabled = False
            targetRow.AcceptChanges()
        Next
        Application.DoEvents()
        RefreshTargetGrid()
    End Sub

    Private Sub OnTargetCellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        LoadTargetsForRow(Me.dgvTargets, e.RowIndex)
    End Sub
End Class
