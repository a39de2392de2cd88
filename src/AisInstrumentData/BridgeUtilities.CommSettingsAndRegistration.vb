Imports AISTargetsCreator
Imports System.IO
Imports System.IO.Ports

Namespace Global.AisInstrumentData
Partial Module BridgeUtilities

    Friend ListeningPort As Integer
    Private isRegistered As Boolean


    Public Sub LoadCommSettings()
        Dim generalRow As AISTargetsCreator.dsSettings.dtGeneralSettingsRow
        Dim udpRow As AISTargetsCreator.dsSettings.dtUDPsettingsRow
        Dim stateRow As AISTargetsCreator.dsSettings.dtStateSettingsRow
        Dim genericRow As AISTargetsCreator.dsSettings.dtGenericCommSettingsRow
        Dim i As Integer
        Dim portEntries As ArrayList

        If File.Exists(AppDataDirectory.FullName & ResourceStrings.StringTable.GetString(27524)) Then
            Try
                ' The file replaces what the tables hold (ReadXml alone would add its rows to them).
                SettingsDataSet.Clear()
                SettingsDataSet.ReadXml(AppDataDirectory.FullName & ResourceStrings.StringTable.GetString(27524), XmlReadMode.ReadSchema)
                PortCollection.Clear()
                DataSource.Clear()
                For Each commRow As AISTargetsCreator.dsSettings.dtCommSettingsRow In CommSettingsTable.Rows
                    ForwardToHelper(New SerialPort(commRow.PortName))
                    GetHelperValue().BaudRate = CInt(commRow.BaudRate)
                    GetHelperValue().Parity = CType(Array.IndexOf(CType(Items, String()), commRow.Parity), Parity)
                    GetHelperValue().DataBits = CInt(commRow.DataBits)
                    GetHelperValue().StopBits = CType(Array.IndexOf(CType(AlternateItems, String()), commRow.StopBits), StopBits)
                    PortCollection.Add(GetHelperValue())
                    portEntries = New ArrayList()
                    DataSource.Add(GetHelperValue().PortName, portEntries)
                Next
                FlowControlEnabled = CBool(GenericCommSettingsTable.Rows(0).chkHandShakingRTS)
                ListeningPort = CInt(GenericCommSettingsTable.Rows(0).CurrentPortIndex)
            Catch ex As Exception
                GetExceptionMessage(ex)
                setDefaultAISStates()
                ListeningPort = 0
            End Try
        Else
            Directory.CreateDirectory(AppDataDirectory.FullName & ResourceStrings.StringTable.GetString(27590))

            GeneralSettingsTable.Rows.Clear()
            generalRow = GeneralSettingsTable.NewRow()
            generalRow.rbKilometers = CStr(False)
            generalRow.rbMagVarEast = CStr(False)
            generalRow.rbMagVarWest = CStr(True)
            generalRow.rbNauticalMiles = CStr(True)
            generalRow.rbVersion220 = CStr(False)
            generalRow.rbVersion230 = CStr(True)
            generalRow.tbDiffAge = ResourceStrings.StringTable.GetString(8184)
            generalRow.tbDiffStation = ResourceStrings.StringTable.GetString(8184)
            generalRow.tbMagVar = ResourceStrings.StringTable.GetString(8184)
            generalRow.tbUTCoffset = ResourceStrings.StringTable.GetString(8184)
            generalRow.cmbLocalDatumCode = ResourceStrings.StringTable.GetString(27630)
            generalRow.tbSubdivision = ""
            generalRow.cmbRefDatumCode = ResourceStrings.StringTable.GetString(27630)
            generalRow.tbLatOffset = ResourceStrings.StringTable.GetString(8184)
            generalRow.cmbNS = ResourceStrings.StringTable.GetString(8924)
            generalRow.tbLonOffset = ResourceStrings.StringTable.GetString(8184)
            generalRow.cmbEW = ResourceStrings.StringTable.GetString(18084)
            generalRow.tbAltOffset = ResourceStrings.StringTable.GetString(8184)
            generalRow.rbSaveAlways = CStr(True)
            generalRow.rbSaveNever = CStr(False)
            generalRow.rbSaveAsk = CStr(False)
            GeneralSettingsTable.Rows.Add(generalRow)

            UdpSettingsTable.Rows.Clear()
            For i = 0 To 15
                udpRow = UdpSettingsTable.NewRow()
                udpRow.Tag = ResourceStrings.StringTable.GetString(8230) & i.ToString()
                If i = 0 Then
                    udpRow.tbIPaddress = ResourceStrings.StringTable.GetString(27786)
                    udpRow.tbLocalPort = ""
                Else
                    udpRow.tbIPaddress = ""
                    udpRow.tbLocalPort = ""
                End If
                UdpSettingsTable.Rows.Add(udpRow)
            Next

            StateSettingsTable.Rows.Clear()
            stateRow = StateSettingsTable.NewRow()
            stateRow.strAppsToRestore = ""
            StateSettingsTable.Rows.Add(stateRow)

            GenericCommSettingsTable.Rows.Clear()
            genericRow = GenericCommSettingsTable.NewRow()
            genericRow.chkHandShakingRTS = ResourceStrings.StringTable.GetString(27798)
            genericRow.CurrentPortIndex = CStr(0)
            GenericCommSettingsTable.Rows.Add(genericRow)
        End If
    End Sub

    Public Function ToHexString(value As Object) As Object
        Dim result As String, high As String, low As String
        Dim i As Integer
        result = ""
        For i = 1 To Len(value)
            high = CStr((Asc(Mid(CStr(value), i, 1)) And 240) / 16)
            low = CStr(Asc(Mid(CStr(value), i, 1)) And 15)
            result = result & Hex(high) & Hex(low)
        Next
        Return result
    End Function

    Public Function FromHexString(value As Object) As Object
        Dim result As Object
        If value < 10 Then
            result = Chr(CInt(value + 48))
        Else
            result = Chr(CInt(value + 55))
        End If
        Return result
    End Function


    Public Function ComputeXorChecksum(first As Object, second As Object) As String
        Dim result As String, mixed As String
        Dim i As Integer
        mixed = ""
        For i = 1 To 8
            mixed = mixed & Chr((Asc(Mid(second, i, 1)) Xor Asc(Mid(first, i, 1))) + 3)
        Next
        mixed = Mid(ToHexString(mixed), 1, 16)
        result = ""
        For i = 2 To 16 Step 2
            result = result & Mid(mixed, i, 1)
        Next
        Return result
    End Function

    Public Function IsValidSentence(first As Object, second As Object, expected As Object) As Boolean
        Dim result As Boolean
        Dim checksum As String
        If Len(second) > 7 And Mid(second, 1, 2) = ResourceStrings.StringTable.GetString(27812) Then
            checksum = ComputeXorChecksum(Mid(second, 1, 8), Mid(first, 1, 8))
            If CStr(expected) <> checksum Then
                result = False
            Else
                result = True
            End If
        Else
            result = False
        End If
        Return result
    End Function

    Public Function CheckStartupRegistration() As Boolean
        Dim result As Boolean, keyFound As Boolean
        keyFound = False
        Try
            If My.Computer.Registry.CurrentUser.OpenSubKey(ResourceStrings.StringTable.GetString(25630)) IsNot Nothing Then
                keyFound = True
            End If
        Finally
            My.Computer.Registry.CurrentUser.Close()
        End Try
        If keyFound Then
            Dim userName As Object = CStr(My.Computer.Registry.GetValue(ResourceStrings.StringTable.GetString(25704), ResourceStrings.StringTable.GetString(25814), Nothing))
            Dim serial As String = CStr(My.Computer.Registry.GetValue(ResourceStrings.StringTable.GetString(25704), ResourceStrings.StringTable.GetString(25840), Nothing))
            Dim code As String = CStr(My.Computer.Registry.GetValue(ResourceStrings.StringTable.GetString(25704), ResourceStrings.StringTable.GetString(25870), Nothing))
            If IsValidSentence(userName, serial, code) Then
                isRegistered = True
                result = True
            Else
                result = False
            End If
        Else
            result = False
        End If
        Return result
    End Function

End Module
End Namespace
