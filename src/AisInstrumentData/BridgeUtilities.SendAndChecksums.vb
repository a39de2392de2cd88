Imports AISTargetsCreator
Imports System.IO.Ports
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.AisInstrumentData
    Partial Friend Module BridgeUtilities
#Region "AIS interoperability"
#End Region

#Region "Global variables"
        Friend ValueItems As Object
#End Region

        ''' <summary>
        ''' Finds the index of the given value in Items
        ''' </summary>
        ''' <param name="value">Value to look for</param>
        ''' <returns>Index of the value, or 0 when it is not found</returns>
        Public Function FindIndex(ByVal value As Object) As Integer
            Dim upper As Integer = CType(Items, Array).Length - 1

            ' Values are compared as strings via CStr.
            For i As Integer = 0 To upper
                If CStr(CType(Items, Object())(i)) = CStr(value) Then
                    Return i
                End If
            Next i

            ' A value that is not found returns 0, the same as a match at index 0.
            Return 0

        End Function

        ''' <summary>
        ''' Finds the index of the given value in ValueItems
        ''' </summary>
        ''' <param name="value">Value to look for</param>
        ''' <returns>Index of the value, or 0 when it is not found</returns>
        Public Function FindValueIndex(ByVal value As Object) As Integer
            Dim upper As Integer = CType(ValueItems, Array).Length - 1

            For i As Integer = 0 To upper
                If CStr(CType(ValueItems, Object())(i)) = CStr(value) Then
                    Return i
                End If
            Next i

            Return 0

        End Function

        ''' <summary>
        ''' Checks whether the given text matches the stored pattern
        ''' </summary>
        ''' <param name="value">Text to check</param>
        Public Function MatchPattern(ByVal value As Object) As Boolean
            Dim result As Boolean = False
            Dim pattern As String = ResourceStrings.StringTable.GetString(27820)
            Dim r As Regex = New Regex(pattern)

            ' Nothing converts to "" through CStr, so it returns False without running the regex.
            If CStr(value) <> "" Then
                result = r.IsMatch(CStr(value), 0)
            Else
                result = False
            End If

            Return result

        End Function

        ''' <summary>
        ''' Sends a sentence to the UDP endpoint (index 9999) or to a serial port
        ''' </summary>
        ''' <param name="portSettings">Settings used to open the port</param>
        ''' <param name="portIndex">Index of the port to send through</param>
        ''' <param name="sentence">Sentence to send</param>
        ''' <param name="appendChecksum">Append the checksum to the sentence?</param>
        Public Sub RunPortLoop(ByVal portSettings As Object, ByVal portIndex As Integer, ByVal sentence As Object, ByVal appendChecksum As Boolean)
            Dim traceText As String
            Dim udpRow As AISTargetsCreator.dsSettings.dtUDPsettingsRow
            Dim serialPort As SerialPort
            Dim connection As PortConnection

            ' The separator is appended before ComputeChecksum runs, so the checksum loop sees it.
            ' The checksum only excludes the separator if the separator starts with "*".
            If appendChecksum Then
                sentence = sentence & ResourceStrings.StringTable.GetString(28042)
                sentence = sentence & ComputeChecksum(sentence)
            End If
            ' The terminator is added after the checksum, so it never affects the checksum value.
            sentence = sentence & ResourceStrings.StringTable.GetString(20532)

            ' 9999 is a reserved index that selects UDP instead of an entry in PortCollection.
            If portIndex = 9999 Then
                Try
                    ' Only the first settings row is used. If the table is empty, nothing is sent,
                    ' but the sentence is still traced below.
                    If CType(UdpSettingsTable, DataTable).Rows.Count > 0 Then
                        udpRow = CType(CType(UdpSettingsTable, DataTable).Rows(0), AISTargetsCreator.dsSettings.dtUDPsettingsRow)

                        Dim udpClient As New Socket(AddressFamily.InterNetwork, SocketType.Dgram, ProtocolType.Udp) '' Create new socket
                        Try
                        Dim udpIP As IPAddress = IPAddress.Parse(udpRow.tbIPaddress) '' Destination IP
                        Dim packetData() As Byte = Encoding.ASCII.GetBytes(CStr(sentence)) '' Prepare data to send
                        Dim destinationPoint As New IPEndPoint(udpIP, CInt(udpRow.tbRemotePort)) '' Create new endpoint (destination)

                        udpClient.SendTo(packetData, destinationPoint) '' Send data
                        Finally
                        udpClient.Close() '' Close the socket
                        End Try
                    End If
                Catch socketException As SocketException
                    ' On a socket error the trace shows the error message instead of the sentence.
                    ' Other exceptions, such as a malformed address from IPAddress.Parse, are not
                    ' caught here.
                    sentence = socketException.Message & ResourceStrings.StringTable.GetString(20532)
                End Try
            Else
                If CBool(Not CallByName(GetListItem(PortCollection, portIndex), ResourceStrings.StringTable.GetString(13640), CallType.Get)) Then
                    ' If the port cannot be opened, the method returns before queuing or tracing,
                    ' so the sentence is dropped silently.
                    If OpenPort(portIndex, portSettings) = False Then
                        Return
                    End If
                End If

                serialPort = CType(GetListItem(PortCollection, portIndex), SerialPort)
                ForwardToHelper(serialPort)

                ' Serial output is queued in PendingLines, not written here; the activity timer
                ' started below is what drains the queue.
                connection = New PortConnection
                connection.Port = serialPort
                connection.PortName = CStr(sentence)
                AddToList(PendingLines, connection)

                ' The counter grows by the full character length, including checksum and
                ' terminator.
                LastSeenTicks += Len(sentence)

                ' The timer is started only when it is not already running, so repeated sends do
                ' not restart it. Any failure while starting it is ignored.
                If Not IsTimerRunning(GetActivityTimer()) Then
                    Try
                        SetTimerEnabled(GetActivityTimer(), True)
                        SetLabelText(GetConnectionLabel(GetStatusStrip(GetMainFormInstance())), ResourceStrings.StringTable.GetString(28048))
                        SetLabelText(GetActivityLabel(GetStatusStrip(GetMainFormInstance())), ResourceStrings.StringTable.GetString(28124))
                        StartTimer(GetActivityTimer())
                    Catch ex As Exception
                    End Try
                End If

                Dim portValue As String = CStr(CallByName(GetListItem(PortCollection, portIndex), ResourceStrings.StringTable.GetString(13130), CallType.Get))
            End If

            traceText = CStr(sentence)
            ' The main form is looked up by name, and Invoke runs WriteToTrace on the UI thread.
            ' The call blocks until the trace line is written.
            Dim mainForm As AISTargetsCreator.frmMain = CType(My.Application.OpenForms(ResourceStrings.StringTable.GetString(28142)), AISTargetsCreator.frmMain)
            mainForm.Invoke(New StatusMessageHandler(AddressOf mainForm.WriteToTrace), New Object() {traceText, GetTraceStyle()})

        End Sub

        ''' <summary>
        ''' Calculates a checksum for the specified string
        ''' </summary>
        ''' <param name="sentence">String for which the checksum is to be calculated</param>
        ''' <returns>Checksum of given string</returns>
        Public Function ComputeChecksum(ByVal sentence As Object) As String
            ''==============================================================================
            ''The characters "!" and "$" are skipped, the calculation stops at "*"
            ''==============================================================================

            Dim ch As Char
            ' Skipped "!" and "$" characters are ignored anywhere in the text, not just at the
            ' start. Empty text, or text starting with "*", gives a checksum of 0.
            Dim checksum As Integer
            Dim text As String
            Dim index As Integer

            text = CStr(sentence)
            index = 0
            Do While index < Len(text)
                ch = text.Chars(index)
                If ch <> "!"c AndAlso ch <> "$"c Then
                    If ch = "*"c Then
                        Exit Do
                    End If
                    ' XOR with 0 leaves the value unchanged, so the first character could also be
                    ' XORed in; the result is the same either way.
                    If checksum = 0 Then
                        checksum = Asc(ch)
                    Else
                        checksum = checksum Xor Asc(ch)
                    End If
                End If
                index += 1
            Loop

            Return checksum.ToString(ResourceStrings.StringTable.GetString(28160))

        End Function

        ''' <summary>
        ''' Appends the terminator and the checksum to the specified string
        ''' </summary>
        ''' <param name="sentence">String for which the checksum is to be calculated</param>
        ''' <returns>The string with terminator and checksum</returns>
        Private Function ComputeXorHex(ByVal sentence As Object) As String
            Dim result As String
            Dim checksumText As String
            Dim position As Integer
            Dim checksum As Integer

            sentence = sentence & ResourceStrings.StringTable.GetString(28042)
            ' Position 2 skips the first character, which is the leading sentence marker. Mid is
            ' 1-based.
            position = 2
            checksum = 0
            ' The loop ends at the first occurrence of the separator. Appending it above
            ' guarantees that one exists.
            Do While Mid(CStr(sentence), position, 1) <> ResourceStrings.StringTable.GetString(28042)
                checksum = checksum Xor Asc(Mid(CStr(sentence), position, 1))
                position += 1
            Loop
            checksumText = checksum.ToString(ResourceStrings.StringTable.GetString(28160))
            result = CStr(sentence & checksumText)

            Return result

        End Function

        ''' <summary>
        ''' Converts a latitude given in minutes to degrees and minutes text
        ''' </summary>
        ''' <param name="value">Latitude in minutes</param>
        ''' <returns>Formatted latitude</returns>
        Public Function FormatLatitude(ByVal value As Decimal) As String
            Dim s As String  ''result
            Dim degrees As Decimal
            Dim minutes As Decimal
            Dim hemisphere As String

            IsLoggingEnabled = False
            ' The sign only selects the hemisphere text; the value is made positive, so the range
            ' check below applies to magnitude only.
            If value < 0 Then
                hemisphere = ResourceStrings.StringTable.GetString(18096)
                value = value * -1
            Else
                hemisphere = ResourceStrings.StringTable.GetString(8924)
            End If

            ' 5400 minutes is 90 degrees. Beyond that, a fixed text is returned and
            ' IsLoggingEnabled is set.
            If value > 5400 Then
                s = ResourceStrings.StringTable.GetString(8048)
                IsLoggingEnabled = True
            ElseIf value < -5400 Then
                s = ResourceStrings.StringTable.GetString(28168)
                IsLoggingEnabled = True
            Else
                ' Example: 3030.5 minutes gives minutes 30.5 and degrees 50. Decimal Mod keeps the
                ' fraction.
                minutes = value Mod 60
                degrees = (value - minutes) / 60
                s = Format(degrees, ResourceStrings.StringTable.GetString(8802)) & ResourceStrings.StringTable.GetString(28202) & Format(minutes, ResourceStrings.StringTable.GetString(28210)) & ResourceStrings.StringTable.GetString(28230) & hemisphere
            End If

            Return s
        End Function

        ''' <summary>
        ''' Converts a longitude given in minutes to degrees and minutes text
        ''' </summary>
        ''' <param name="value">Longitude in minutes</param>
        ''' <returns>Formatted longitude</returns>
        Public Function FormatLongitude(ByVal value As Decimal) As String
            Dim s As String  ''result
            Dim degrees As Decimal
            Dim minutes As Decimal
            Dim hemisphere As String

            ' The flag is reset on every call, so it reflects only the most recent conversion.
            IsLoggingEnabled = False
            If value >= 0 Then
                hemisphere = ResourceStrings.StringTable.GetString(18084)
            Else
                hemisphere = ResourceStrings.StringTable.GetString(17410)
                value = value * -1
            End If

            ' 10800 minutes is 180 degrees. Example: -7265.25 gives the negative-hemisphere text,
            ' degrees 121 and minutes 5.25.
            If value > 10800 Then
                s = ResourceStrings.StringTable.GetString(8082)
                IsLoggingEnabled = True
            ElseIf value < -10800 Then
                s = ResourceStrings.StringTable.GetString(28238)
                IsLoggingEnabled = True
            Else
                minutes = value Mod 60
                degrees = (value - minutes) / 60
                s = Format(degrees, ResourceStrings.StringTable.GetString(21086)) & ResourceStrings.StringTable.GetString(28202) & Format(minutes, ResourceStrings.StringTable.GetString(28210)) & ResourceStrings.StringTable.GetString(28230) & hemisphere
            End If

            Return s
        End Function

        ''' <summary>
        ''' Joins the check states of all items of a checked list into a string
        ''' </summary>
        ''' <param name="list">The checked list</param>
        Public Function JoinCharCodes(ByVal list As Object) As String
            Dim sb As StringBuilder
            Dim i As Integer
            Dim ub As Integer
            Dim state As Integer

            sb = New StringBuilder
            ub = CType(list, CheckedListBox).Items.Count - 1
            For i = 0 To ub
                ' CheckState values are written as digits: Unchecked 0, Checked 1, Indeterminate
                ' 2. Example: checked, unchecked, indeterminate gives "102".
                state = CInt(CType(list, CheckedListBox).GetItemCheckState(i))
                sb.Append(state.ToString())
            Next i

            Return sb.ToString()
        End Function

        ''' <summary>
        ''' Sets the check states of all items of a checked list from a string
        ''' </summary>
        ''' <param name="flags">One character per item</param>
        ''' <param name="list">The checked list</param>
        ''' <returns>The checked list</returns>
        Public Function SetIndexFlags(ByVal flags As Object, ByVal list As Object) As Object
            Dim i As Integer
            Dim b As Boolean
            Dim ub As Integer

            ub = CType(list, CheckedListBox).Items.Count - 1
            For i = 0 To ub
                ' Only the exact flag text checks an item. A string shorter than the list leaves
                ' the remaining items unchecked, and Indeterminate cannot be restored.
                If Mid(CStr(flags), i + 1, 1) = ResourceStrings.StringTable.GetString(16504) Then
                    b = True
                Else
                    b = False
                End If
                CType(list, CheckedListBox).SetItemChecked(i, b)
            Next i

            Return list
        End Function

    End Module
End Namespace
