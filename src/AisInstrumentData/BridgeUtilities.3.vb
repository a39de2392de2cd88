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
                SchemaTarget.Clear()
                SchemaTarget.ReadXml(AppDataDirectory.FullName & ResourceStrings.StringTable.GetString(27524), XmlReadMode.ReadSchema)
                PortCollection.Clear()
                DataSource.Clear()
                For Each commRow As AISTargetsCreator.dsSettings.dtCommSettingsRow In CommSource.Rows
                    ForwardToHelper(New SerialPort(commRow.DeviceName))
                    GetHelperValue().BaudRate = CInt(commRow.BaudRate)
                    GetHelperValue().Parity = [Enum].Parse(GetType(Parity), commRow.ParityBit)
                    GetHelperValue().DataBits = CInt(commRow.DataBits)
                    GetHelperValue().StopBits = [Enum].Parse(GetType(StopBits), commRow.StopBits)
                    PortCollection.Add(GetHelperValue())
                    portEntries = New ArrayList()
                    DataSource.Add(GetHelperValue().PortName, portEntries)
                Next
                FlowControlEnabled = CBool(GenericCommSource.Rows(0).Item(ResourceStrings.StringTable.GetString(11558)))
                ListeningPort = CInt(GenericCommSource.Rows(0).Item(ResourceStrings.StringTable.GetString(23544)))
            Catch ex As Exception
                GetExceptionMessage(ex)
                setDefaultAISStates()
                ListeningPort = 0
            End Try
        Else
            Directory.CreateDirectory(AppDataDirectory.FullName & ResourceStrings.StringTable.GetString(27590))

            GeneralSource.Rows.Clear()
            generalRow = GeneralSource.NewRow()
            generalRow.Kilometers = CStr(False)
            generalRow.MagVarEast = CStr(False)
            generalRow.MagVarWest = CStr(True)
            generalRow.NauticalMiles = CStr(True)
            generalRow.Version220 = CStr(False)
            generalRow.Version230 = CStr(True)
            generalRow.DiffAge = ResourceStrings.StringTable.GetString(8184)
            generalRow.DiffStation = ResourceStrings.StringTable.GetString(8184)
            generalRow.MagVar = ResourceStrings.StringTable.GetString(8184)
            generalRow.UtcOffset = ResourceStrings.StringTable.GetString(8184)
            generalRow.LocalDatumCode = ResourceStrings.StringTable.GetString(27630)
            generalRow.Subdivision = ""
            generalRow.RefDatumCode = ResourceStrings.StringTable.GetString(27630)
            generalRow.LatOffset = ResourceStrings.StringTable.GetString(8184)
            generalRow.NorthSouth = ResourceStrings.StringTable.GetString(8924)
            generalRow.LonOffset = ResourceStrings.StringTable.GetString(8184)
            generalRow.EastWest = ResourceStrings.StringTable.GetString(18084)
            generalRow.AltOffset = ResourceStrings.StringTable.GetString(8184)
            generalRow.SaveAlways = CStr(True)
            generalRow.SaveNever = CStr(False)
            generalRow.SaveAsk = CStr(False)
            generalRow.OutputFormat = ResourceStrings.StringTable.GetString(27640)
            generalRow.ShowLabels = CStr(False)
            generalRow.ShowTracks = CStr(False)
            generalRow.ShowVectors = CStr(False)
            generalRow.OwnShipName = ResourceStrings.StringTable.GetString(27752)
            generalRow.UpdateInterval = ResourceStrings.StringTable.GetString(16658)
            generalRow.TransmitInterval = ResourceStrings.StringTable.GetString(16658)
            generalRow.DefaultTargetType = ResourceStrings.StringTable.GetString(8216)
            generalRow.SimulationEnabled = CStr(False)
            generalRow.LoggingEnabled = CStr(False)
            generalRow.HeadingOffset = ResourceStrings.StringTable.GetString(8184)
            generalRow.SpeedOffset = ResourceStrings.StringTable.GetString(8184)
            generalRow.CourseOffset = ResourceStrings.StringTable.GetString(8184)
            GeneralSource.Rows.Add(generalRow)

            SettingsBackupPath.Rows.Clear()
            For i = 0 To 15
                udpRow = SettingsBackupPath.NewRow()
                udpRow.ConnectionName = ResourceStrings.StringTable.GetString(8230) & i.ToString()
                If i = 0 Then
                    udpRow.Description = ResourceStrings.StringTable.GetString(27766) & i.ToString()
                    udpRow.LanIP = ResourceStrings.StringTable.GetString(27786)
                    udpRow.AISLanIP = ResourceStrings.StringTable.GetString(27786)
                    udpRow.LanPort = ""
                Else
                    udpRow.Description = ""
                    udpRow.LanIP = ""
                    udpRow.AISLanIP = ""
                    udpRow.LanPort = ""
                End If
                SettingsBackupPath.Rows.Add(udpRow)
            Next

            SettingsPath.Rows.Clear()
            stateRow = SettingsPath.NewRow()
            stateRow.States = ""
            SettingsPath.Rows.Add(stateRow)

            GenericCommSource.Rows.Clear()
            genericRow = GenericCommSource.NewRow()
            genericRow.CommSettingsName = ResourceStrings.StringTable.GetString(27798)
            genericRow.ListeningAISPort = CStr(0)
            GenericCommSource.Rows.Add(genericRow)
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
