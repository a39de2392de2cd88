Partial Public Class AIS_ClassB_Vessel

	Inherits TD.SandDock.UserTabbedDocument

#Region "Build AIS VESSEL Message functions..."

	''' <summary>
	''' Handles the AIS Messages IDs 14 - SAFETY RELATED TEXT
	''' </summary>
	''' <param name="text_data">The safety text to be embedded</param>
	''' <param name="total_fragments">The total number of sentence fragments</param>
	''' <param name="fragment_number">The number of the current fragment</param>
	''' <returns>Returns the NMEA sentence for the current fragment</returns>
	''' <remarks></remarks>
	Private Function BuildReport(ByVal text_data As String, ByVal total_fragments As Integer, ByVal fragment_number As Integer) As Object

		Dim SQL_String As String

		Dim aismsg14 As clsBinaryAISMessage.aismsg_14
		Dim bindata_string As String

		SQL_String = ""

		aismsg14 = New clsBinaryAISMessage.aismsg_14
		aismsg14.msgid = 14
		aismsg14.repeat = 0
		' Val turns non-numeric text into 0, and CUInt throws on a negative value.
		aismsg14.userid = CUInt(Val(Me.tbMMSI.Text))
		aismsg14.spare = 0

		' Fragment n takes characters 40n-39 to 40n, so fragment 2 takes 41 to 80. A start past
		' the text yields an empty fragment, and a fragment number below 1 makes Mid throw.
		aismsg14.safetytext = Mid(Me.tbSafetyMessage.Text, (fragment_number * 40) - 39, 40)

		bindata_string = New clsBinaryAISMessage().Build_AIS_Message_ID_14(aismsg14)

		' Incremented before use, so the first sentence carries 1, then 2 to 9, then 0.
		_activeTimerId += 1
		If _activeTimerId > 9 Then
			_activeTimerId = 0
		End If

		Dim NMEA_Sentence As New System.Text.StringBuilder
		NMEA_Sentence.Append(SQL_String)
		NMEA_Sentence.Append(",")
		NMEA_Sentence.Append(total_fragments & "")
		NMEA_Sentence.Append(",")
		NMEA_Sentence.Append(fragment_number & "")
		NMEA_Sentence.Append(",")
		NMEA_Sentence.Append(_activeTimerId & "")

		NMEA_Sentence.Append(",")
		NMEA_Sentence.Append("")
		NMEA_Sentence.Append(",")
		NMEA_Sentence.Append("")
		NMEA_Sentence.Append(",")
		NMEA_Sentence.Append(Mid(bindata_string, 1, 40))  ' The 6 bits data string
		NMEA_Sentence.Append(",0*69")

		Return NMEA_Sentence.ToString
	End Function
#End Region

End Class
