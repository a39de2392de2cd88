Option Strict Off
Option Explicit On
Imports System.Text

Partial Public Class AIS_ClassA_Vessel
	Inherits TD.SandDock.UserTabbedDocument

	Private intArrTimeCode As Integer
	
	'----------------------------------------------
	' Sub-routine name: BuildPositionReport
	'
	' Builds a Class_A AIS Msg 1 report and stores it
	'
	' Parameters:  Sender and evemtArgs (not used)
	'----------------------------------------------	
	Private Sub BuildPositionReport(ByVal e As System.Object, ByVal o As System.EventArgs)
		
		Dim longi, lati As Decimal
		Dim objAIS_Message As clsBinaryAISMessage
		Dim objAIS_Msg As clsBinaryAISMessage.PositionReport
		Dim strMessage, strReason, strPacket As String
		Dim rot As Integer
		Dim sbPacket As StringBuilder

		objAIS_Msg = New clsBinaryAISMessage.PositionReport
		 ' AIS Message type

		objAIS_Msg.msgid = 1
		 ' Repeat Indicator
		
		objAIS_Msg.repeat = 0
		
		 ' UserID
		objAIS_Msg.userid = CUInt(CDbl(Me.txtMMSI.Text))
		
		 ' Navigational status
		objAIS_Msg.nav_status = CByte(CDbl(Me.cmbNavStatus.SelectedIndex))
		
		 ' Rate of turn
		If (Me.chkROT_NotAvailable.Checked = True) Then
			objAIS_Msg.rot = 128
		Else
			rot = CInt(Me.udROT.Value)
			If (Me.udROT.Value < 0) Then
				rot = CInt(Me.udROT.Value * -1)
				rot = CInt(4.733 * Math.Sqrt(rot))
				' A negative turn rate is sent in two's complement: -10 gives 4.733 × √10 ≈ 15,
				' and (15 Xor 255) + 1 = 241, which reads as -15 as a signed byte.
				objAIS_Msg.rot = CByte((CByte(rot) Xor 255) + 1)
			Else
				rot = CInt(Me.udROT.Value)
				' A positive rate is scaled the same way: 10 gives 4.733 × √10 ≈ 15, and 708 gives
				' 126.
				objAIS_Msg.rot = CByte(4.733 * Math.Sqrt(rot))
			End If
		End If
		
		 ' Speed Over Ground
		If (Me.txtSOG.Text = "" OrElse CDbl(Me.txtSOG.Text) < 0) Then
			objAIS_Msg.sog = 0
		Else
			' Speed is sent in tenths and capped at 1023: 12.3 becomes 123.
			objAIS_Msg.sog = CShort(CDbl(Me.txtSOG.Text) * 10)
			If (objAIS_Msg.sog >= 1023) Then
				objAIS_Msg.sog = 1023
			End If
		End If
		
		 ' Rate of turn out of range
		If (Me.udROT.Value = 709) Then
			' These overrides run after the scaling so that exactly ±709 is sent as 127 and 129
			' instead of the computed value.
			objAIS_Msg.rot = 127
		End If
		If (Me.udROT.Value = -709) Then
			objAIS_Msg.rot = 129
		End If
		' The not-available check is repeated here so that 128 wins over the out-of-range
		' overrides above.
		If (Me.chkROT_NotAvailable.Checked = True) Then
			objAIS_Msg.rot = 128
		End If
		
		 ' Position Accuracy Low 0, High 1
		objAIS_Msg.pos_acc = CByte(CDbl(Me.ugMaxForecast.SelectedIndex))
		
		 ' Latitude
		lati = ToDecimalValue(Me.DegreesInputBox1.Text)
		
			' Longitude
		longi = ToDecimalLenient(Me.DegreesInputBox2.Text)
		
		' Degrees are multiplied by 10000: 12.5 becomes 125000.
		objAIS_Msg.longitude = longi * 10000
		
		objAIS_Msg.latitude = lati * 10000
		
		 ' Course Over Ground 
		If (Me.udCOG.Text = "") Then
			' An empty course is replaced with the localized default, and that text is written
			' back into the control, before it is parsed.
			Me.udCOG.Text = Localization.ColumnNames.GetString(8184)
		End If
		
		' Course is sent in tenths of a degree: 45.6 becomes 456.
		objAIS_Msg.cog = CShort(CDbl(Me.udCOG.Text) * 10)
		
		 ' True heading
		objAIS_Msg.trueheading = CShort(CDbl(Me.txtHeading.Text))
		
		 ' Timestamp UTC (sec)
		objAIS_Msg.utc_sec = CByte(Now.Second)
		
		 ' Manoeuvre Indicator
		If (Me.chkManoeuvre.CheckState = CheckState.Indeterminate) Then
			' The checkbox has three states: indeterminate sends 0, checked sends 2 and unchecked
			' sends 1.
			objAIS_Msg.regional = 0
		ElseIf (Me.chkManoeuvre.CheckState = CheckState.Checked) Then
			objAIS_Msg.regional = 2
		Else
			objAIS_Msg.regional = 1
		End If
		
		objAIS_Msg.spare = 0
		
		 ' RAIM flag
		If (Me.chkRAIM.Checked = True) Then
			objAIS_Msg.raim = 1
		Else
			objAIS_Msg.raim = 0
		End If
		
		 ' Sync state
		objAIS_Msg.sync_state = 0
		
		 ' Slot Timeout
		objAIS_Msg.slot_timeout = 1
		
		 ' Sub message
		objAIS_Msg.sub_message = 4148
		
		'-------------------------------------
		' Encode the message
		'-------------------------------------
		objAIS_Message = New clsBinaryAISMessage
		strMessage = objAIS_Message.Save_Message_Class_A(objAIS_Msg)
		
		  ' set receptionreason
		If (Me.chkCPA_AIS_Vessel.Checked = True) Then
			strReason = "CPA/TCPA"
		Else
			strReason = "Auto"
		End If
		
		sbPacket = New StringBuilder
		sbPacket.Append(strReason)
		sbPacket.Append(Localization.ColumnNames.GetString(8682))
		sbPacket.Append(Localization.ColumnNames.GetString(8696))
		sbPacket.Append(strMessage)
		sbPacket.Append(Localization.ColumnNames.GetString(8706))
		strPacket = sbPacket.ToString
		
		'------------------------------------
		' appends the message into the
		' structure.
		'------------------------------------
		Me.TargetDocument.Save_class_A_Vessel_AIS_Msg(intArrTimeCode, strPacket, Me.chkCPA_AIS_Vessel.Checked)
		
	End Sub
	
	'----------------------------------------------
	' Sub-routine name: BuildStaticDataReport
	'
	' Builds a Class_A AIS Msg 5 report and stores it
	'
	' Parameters:  Sender and evemtArgs (not used)
	'----------------------------------------------
	Private Sub BuildStaticDataReport(ByVal e As System.Object, ByVal o As System.EventArgs)
		
		Dim objAIS_Message As clsBinaryAISMessage
		Dim objAIS_Msg As clsBinaryAISMessage.StaticDataReport
		Dim strMessage, strPart1, strPart2, strReason As String
		Dim sbPart As StringBuilder
		
		objAIS_Msg = New clsBinaryAISMessage.StaticDataReport
		 ' ----------------------------------
		 ' Sets the outbound strcture with
		 ' the values obtained from the form
		 ' ----------------------------------
		 ' Message identifier
		objAIS_Msg.msgid = 5
		 ' Repeat Indication (not used)
		objAIS_Msg.repeat = 0
		 ' Set the user ID
		objAIS_Msg.userid = CUInt(CDbl(Me.txtMMSI.Text))
		 'AIS version
		objAIS_Msg.ais_version_ind = 1
		 ' Imo number
		objAIS_Msg.imo_number = CUInt(CDbl(Me.txtIMO.Text))
		 ' Set the call sign (7 chars)
		objAIS_Msg.call_sign = Mid(Me.udCSign.Text, 1, 7).PadRight(7, " "c)
		 ' Set the ship name (20 chars)
		objAIS_Msg.name = Mid(Me.udShipName.Text, 1, 20).PadRight(20, " "c)
		 ' Get the ship type data
		objAIS_Msg.type_of_ship = CByte(CDbl(Me.cmbVesselType.SelectedIndex))
		' Above 60, the cargo code is added to the vessel type: 70 plus 1 gives 71.
		If (CDbl(Me.cmbVesselType.SelectedIndex) > 60) Then
			objAIS_Msg.type_of_ship += CByte(CDbl(Me.cmbCargoType.SelectedIndex))
		End If
		 ' Set dimensions
		objAIS_Msg.bow = CUInt(CDbl(Me.udShipSize_1.Text))
		objAIS_Msg.stern = CUInt(CDbl(Me.udShipSize_2.Text))
		' Port and starboard are converted to Byte, so values above 255 throw an
		' OverflowException.
		objAIS_Msg.port = CByte(CDbl(Me.udShipSize_3.Text))
		objAIS_Msg.starboard = CByte(CDbl(Me.udShipSize_4.Text))

		 ' Type of device used for fixing
		objAIS_Msg.type_of_fixing_device = CByte(CDbl(Me.cmbTypeEPFS.SelectedIndex))
		 ' ETA
		objAIS_Msg.eta = Format(Me.dtpETA.Value, Localization.ColumnNames.GetString(8714))
		 ' Draught
		objAIS_Msg.draught = CByte(CDbl(Me.txtDraught.Text))
		 ' Destination (20 chars)
		objAIS_Msg.destination = Mid(Me.txtDestination.Text, 1, 20).PadRight(20, " "c)
		objAIS_Msg.dte = 1
		objAIS_Msg.spare1 = 0
		
		 ' Saves to file encoded message
		objAIS_Message = New clsBinaryAISMessage
		strMessage = objAIS_Message.Save_Message_Class_A(objAIS_Msg)
		
		 ' Sequential message identifier
		Me.SelectedIndex += 1
		If (Me.SelectedIndex > 9) Then
			Me.SelectedIndex = 0
		End If
		
		 ' set receptionreason
		If (Me.chkCPA_AIS_Vessel.Checked = True) Then
			strReason = "CPA/TCPA"
		Else
			strReason = "Auto"
		End If
		
		 ' First part of the message
		sbPart = New StringBuilder
		sbPart.Append(strReason)
		sbPart.Append(Localization.ColumnNames.GetString(8734))
		sbPart.Append(Format(Me.SelectedIndex, Localization.ColumnNames.GetString(8184)))
		sbPart.Append(Localization.ColumnNames.GetString(8696))
		' The first part carries the first 40 characters and the second part carries everything
		' from character 41 onward.
		sbPart.Append(Mid(strMessage, 1, 40))
		sbPart.Append(Localization.ColumnNames.GetString(8706))
		strPart1 = sbPart.ToString
		
		' Both parts are stored with True whatever the CPA checkbox says. The position report
		' passes the checkbox value instead.
		Me.TargetDocument.Save_class_A_Vessel_AIS_Msg(intArrTimeCode, strPart1, True)
		
		 ' Second part of the message
		sbPart = New StringBuilder
		sbPart.Append(strReason)
		sbPart.Append(Localization.ColumnNames.GetString(8748))
		sbPart.Append(Format(Me.SelectedIndex, Localization.ColumnNames.GetString(8184)))
		sbPart.Append(Localization.ColumnNames.GetString(8696))
		sbPart.Append(Mid(strMessage, 41))
		sbPart.Append(Localization.ColumnNames.GetString(8706))
		strPart2 = sbPart.ToString
		
		Me.TargetDocument.Save_class_A_Vessel_AIS_Msg(intArrTimeCode, strPart2, True)
		
	End Sub
End Class
