Partial Public Class BaseSelectTargets
    Inherits TD.SandDock.UserTabbedDocument

#Region " Conversion de messages "

    ''' <summary>
    ''' Builds message 5 (static and voyage data) from one row and sends it as two sentences. The
    ''' payload is split after its first 40 characters.
    ''' </summary>
    Private Sub FillVoyageData(ByVal dgvRow As dsTargets.dtTargetRow)
        'Conversion du message 5
        '******************************************************
        Dim msgAIS_5 As clsBinaryAISMessage.aismsg_5
        Dim strBinMsg As String
        Dim strHeader As String
        Dim strAISMsg1 As String
        Dim strAISMsg2 As String

        ' Counted before any conversion, so a call that throws below is still counted.
        _skippedCount += 1

        'Conversion of the message No.5
        '**************************************
        msgAIS_5 = New clsBinaryAISMessage.aismsg_5
        With msgAIS_5
            .msgid = 5
            .repeat = 0
            ' box 2 : userid
            .userid = CUInt(Val(dgvRow.tbMMSI))
            ' box 3 : ais version
            .ais_version_ind = 1
            'box 4 : imo number (identification OMI)
            .imo_number = CUInt(Val(dgvRow.tbIMO_No))
            'box 5 : indicatif d'appel
            .call_sign = Mid(dgvRow.tbCallSign, 1, 7).PadRight(7, " "c)
            'box 6 : boat name
            .name = Mid(dgvRow.tbName, 1, 20).PadRight(20, " "c)
            'box 7 : type of ship
            .type_of_ship = CByte(Val(dgvRow.ShipType))
            ' Codes above 60 get the cargo digit added, e.g. 70 + 9 = 79. A sum over 255 makes
            ' CByte throw.
            If Val(dgvRow.ShipType) > 60 Then
                .type_of_ship += CByte(Val(dgvRow.cmbTypeOfCargo))
            End If
            'box 8 : distance bow-gps antenna
            .bow = CUInt(Val(dgvRow.tbDim_A))
            'box 9 : distance stern-gps antenna
            .stern = CUInt(Val(dgvRow.tbDim_B))
            'box 10 : distance port-gps antenna
            .port = CByte(Val(dgvRow.tbDim_C))
            'box 11 : distance starboard-gps antenna
            .starboard = CByte(Val(dgvRow.tbDim_D))
            'box 12 : position fixing device
            .type_of_fixing_device = CByte(Val(dgvRow.cmbPositionDevice))
            '13 estimated time of arrival
            .eta = Format(dgvRow.dtpETA, Localization.ColumnNames.GetString(8714))
            'box 14 : draught
            .draught = CByte(Val(dgvRow.tbDraught))
            'box 15 : berthing destination of the ship
            .destination = Mid(dgvRow.tbDestination, 1, 20).PadRight(20, " "c)
            'box 16 : data terminal equipement available
            .dte = 1
            'box 17 : spare for future applications
            .spare1 = 0
        End With
        '******************************************************
        'Encodage du message
        strBinMsg = New clsBinaryAISMessage().EncodePayload(msgAIS_5)

        ' Incremented before formatting, so the first message sent uses id 1. After 9 the id wraps
        ' to 0.
        _messageCount += 1
        If _messageCount > 9 Then
            _messageCount = 0
        End If

        ' Only message 5 uses a different header for the own ship. Message 19 always uses the
        ' other header.
        If dgvRow.chkOwnShip Then
            strHeader = Localization.ColumnNames.GetString(8650)
        Else
            strHeader = Localization.ColumnNames.GetString(8666)
        End If

        ' The first part must be added before the second, because both sentences repeat the same
        ' sequence id.
        strAISMsg1 = strHeader & Localization.ColumnNames.GetString(8734) & Format(_messageCount, Localization.ColumnNames.GetString(8184)) & Localization.ColumnNames.GetString(8696) & Mid(strBinMsg, 1, 40) & Localization.ColumnNames.GetString(8706)
        BridgeUtilities.RunPortLoop(Nothing, TargetId, strAISMsg1, True)

        ' Mid from 41 takes everything after the first 40 characters. An empty string results if
        ' the payload is no longer than that.
        strAISMsg2 = strHeader & Localization.ColumnNames.GetString(8748) & Format(_messageCount, Localization.ColumnNames.GetString(8184)) & Localization.ColumnNames.GetString(8696) & Mid(strBinMsg, 41) & Localization.ColumnNames.GetString(8706)
        BridgeUtilities.RunPortLoop(Nothing, TargetId, strAISMsg2, True)
    End Sub
    '******************************************************

    Private Sub FillClassBPosition(ByVal dgvRow As dsTargets.dtTargetRow)
        'Conversion du message 18
        Dim msgAIS_18 As clsBinaryAISMessage.aismsg_18
        ' Builds message 18 (compact position report) and sends it as one sentence. It has no
        ' sequence id and leaves _messageCount unchanged.
        Dim StrPos_long As Decimal
        Dim StrPos_lat As Decimal
        Dim strBinMsg As String
        Dim strHeader As String
        Dim strAISMsg As String

        _classBRecordCount += 1

        msgAIS_18 = New clsBinaryAISMessage.aismsg_18
        With msgAIS_18
            'box 1 : type of message
            .msgid = 18
            'box 2 : repetition of messages
            .repeat = 0
            'box 3 : mmsi
            .userid = CUInt(Val(dgvRow.tbMMSI))
            'box 4 : spare (reserve) : value always 0
            .spare1 = 0

            'box 5 : speed over ground in 1/10 knot steps
            If Val(dgvRow.tbSOG) < 0 Or dgvRow.tbSOG = "" Then
                ' Here a negative or empty speed is sent as 0. Message 19 sends the same input as
                ' 1023.
                .sog = 0
            Else
                ' Speed is in tenths of a knot, e.g. 12.5 → 125. Non-numeric text passes the guard
                ' above, because Val gives 0, and then CDbl throws.
                .sog = CShort(CDbl(dgvRow.tbSOG) * 10)
                ' The field tops out at 1023, so anything from 102.3 knots up is sent as 1023.
                If .sog >= 1023 Then
                    .sog = 1023
                End If
            End If

            'box 6 : position accuracy
            .pos_acc = CByte(Val(dgvRow.cmbPositionAccuracy))

            'box 7 & 8 : longitude & latitude
            StrPos_lat = CDec(dgvRow.Latitude)
            ' Empty or non-numeric text in either column makes
            ' CDec throw.
            StrPos_long = CDec(dgvRow.Longitude)
            ' Degrees are scaled by 10000 and rounded, e.g. 2.35225 → 23522.
            .longitude = CInt(StrPos_long * 10000)
            .latitude = CInt(StrPos_lat * 10000)

            'box 9 : course over ground
            If dgvRow.tbCOG = "" Then
                ' The replacement is written back into the row, so later calls for the same target
                ' see it instead of an empty course.
                dgvRow.tbCOG = Localization.ColumnNames.GetString(8184)
            End If
            ' Course is in tenths of a degree, e.g. 45.5 → 455.
            .cog = CShort(CDbl(dgvRow.tbCOG) * 10)
            'box 10 : true heading
            .trueheading = CShort(Val(dgvRow.tbHDG))
            'box 11 : time stamp
            .utc_sec = CByte(DateTime.UtcNow.Second)
            .spare2 = 0
            'box 12 : class B unit flag
            .unitflag = 0
            'box 13 : class B display
            .displayflag = 0
            'box 14 : class B dsc
            .dscflag = 0
            'box 15 : class B band
            .bandflag = 0
            'box 16 : class B Msg22 Flag
            .message22flag = 0
            'box 17 : class B mode flag
            .modeflag = CByte(IIf(dgvRow.chkAssignedMode, 1, 0))
            'box 18 : integrity of data : RAIM checked or not
            .raim = CByte(IIf(dgvRow.chkRAIM, 1, 0))
            'box 19 : communication state
            .commstateflag = 1
            ' The same communication state is sent for every target.
            .commstate = 393222
        End With

        '******************************************************
        'Encodage du message
        strBinMsg = New clsBinaryAISMessage().EncodePayload(msgAIS_18)

        strHeader = Localization.ColumnNames.GetString(8666)
        strAISMsg = strHeader & Localization.ColumnNames.GetString(8682) & Localization.ColumnNames.GetString(8696) & strBinMsg & Localization.ColumnNames.GetString(8706)
        BridgeUtilities.RunPortLoop(Nothing, TargetId, strAISMsg, True)
    End Sub

    ''' <summary>
    ''' Builds message 19 (extended position report) and sends it as two sentences, split the same
    ''' way as message 5.
    ''' </summary>
    Private Sub FillExtendedClassBPosition(ByVal dgvRow As dsTargets.dtTargetRow)
        'Conversion du message 19
        Dim msgAIS_19 As clsBinaryAISMessage.aismsg_19
        Dim StrPos_long As Decimal
        Dim StrPos_lat As Decimal
        Dim strBinMsg As String
        Dim strHeader As String
        Dim strAISMsg1 As String
        Dim strAISMsg2 As String

        _extendedRecordCount += 1

        msgAIS_19 = New clsBinaryAISMessage.aismsg_19
        With msgAIS_19
            .msgid = 19
            'box2 : repeat indicator
            .repeat = 0
            'box3 : mmsi
            .userid = CUInt(Val(dgvRow.tbMMSI))
            'box4 : spare1 (reserve) : always 0
            .spare1 = 0

            'box5 : speed over ground in 1/10 knot steps
            If Val(dgvRow.tbSOG) < 0 Or dgvRow.tbSOG = "" Then
                ' Negative or empty speed is sent here as 1023, not as 0.
                .sog = 1023
            Else
                .sog = CUShort(CDbl(dgvRow.tbSOG) * 10)
                If .sog >= 1023 Then
                    .sog = 1023
                End If
            End If

            'box6 : position accuracy
            .pos_acc = CByte(Val(dgvRow.cmbPositionAccuracy))

            'box7 & 8 : longitude & latitude
            StrPos_lat = CDec(dgvRow.Latitude)
            StrPos_long = CDec(dgvRow.Longitude)
            .longitude = CInt(StrPos_long * 10000)
            .latitude = CInt(StrPos_lat * 10000)

            'box9 : cog in 1/10th
            If dgvRow.tbCOG = "" Then
                dgvRow.tbCOG = Localization.ColumnNames.GetString(8184)
            End If
            .cog = CShort(CDbl(dgvRow.tbCOG) * 10)
            'box10 : true heading
            .trueheading = CShort(Val(dgvRow.tbHDG))
            'box11 : time stamp
            .utc_sec = CByte(DateTime.UtcNow.Second)
            'box12 : spare2, value always 0
            .spare2 = 0

            'box13 : name
            .name = Mid(dgvRow.tbName, 1, 20).PadRight(20, " "c)

            'box14 : type of ship
            .type_of_ship = CByte(Val(dgvRow.ShipType))
            If Val(dgvRow.ShipType) > 60 Then
                .type_of_ship += CByte(Val(dgvRow.cmbTypeOfCargo))
            End If

            'box15 : distance bow-gps
            .bow = CUInt(Val(dgvRow.tbDim_A))
            'box16 : distance stern-gps
            .stern = CUInt(Val(dgvRow.tbDim_B))
            'box17 : distance port-gps
            .port = CByte(Val(dgvRow.tbDim_C))
            'box18 : distance starboard-gps
            .starboard = CByte(Val(dgvRow.tbDim_D))
            'box19 : position fixing device
            .type_of_fixing_device = CByte(Val(dgvRow.cmbPositionDevice))
            'box20 : RAIM flag
            .raim = CByte(IIf(dgvRow.chkRAIM, 1, 0))
            'box21 : DTE : terminal ok?
            .dte = CByte(IIf(dgvRow.chkDTE, 1, 0))
            'box22 : assigned mode flag
            .assignedmode = CByte(IIf(dgvRow.chkAssignedMode, 1, 0))
            'box23 : spare3 (reserve) : always 0
            .spare3 = 0
        End With

        '******************************************************
        'Encodage du message
        strBinMsg = New clsBinaryAISMessage().EncodePayload(msgAIS_19)

        ' Shares the sequence counter with message 5, so the two message types do not repeat each
        ' other's id.
        _messageCount += 1
        If _messageCount > 9 Then
            _messageCount = 0
        End If

        strHeader = Localization.ColumnNames.GetString(8666)

        strAISMsg1 = strHeader & Localization.ColumnNames.GetString(8734) & Format(_messageCount, Localization.ColumnNames.GetString(8184)) & Localization.ColumnNames.GetString(8696) & Mid(strBinMsg, 1, 40) & Localization.ColumnNames.GetString(8706)
        BridgeUtilities.RunPortLoop(Nothing, TargetId, strAISMsg1, True)

        strAISMsg2 = strHeader & Localization.ColumnNames.GetString(8748) & Format(_messageCount, Localization.ColumnNames.GetString(8184)) & Localization.ColumnNames.GetString(8696) & Mid(strBinMsg, 41) & Localization.ColumnNames.GetString(8706)
        BridgeUtilities.RunPortLoop(Nothing, TargetId, strAISMsg2, True)
    End Sub
#End Region

End Class
