' Builds a batch of simulated GPS sentences from the BaseGPS form each time its handler runs, one
' for each sentence type whose checkbox is ticked. Each finished text goes to
' BridgeUtilities.RunPortLoop together with the tab text, _itemCount and the checksum option.
' Every fixed piece of text, including separators and format patterns, is fetched by number from
' Localization.ColumnNames, so those numbers carry the layout. Position fields and fix quality are
' worked out once at the top and shared by the builders below. The RMB block also reads the route
' state in _waypoints and _sentenceTotal and leaves _navigationState set.
Imports System
Imports System.IO.IsolatedStorage
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Text
Imports TD.SandDock
Imports System.IO.Packaging
Imports System.Data.OleDb
Imports BitStream
Imports TD.Win32 'MyTabbed Document Stuff

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Handles an event and emits sentences in a fixed order: GLL, RMC, VTG, ZDA, GGA, GSA, GSV,
    ''' DTM, RMB, XTE. Each block rebuilds sentence from scratch and sends it before the next block
    ''' starts, so reordering the blocks reorders the output. The blocks share only latField,
    ''' lonField, fixQuality and decimals.
    ''' </summary>
    Private Sub ComposeTargetReport(ByVal sender As Object, ByVal e As EventArgs)
        Dim sentence As String
        Dim fixQuality As String
        Dim latField As String
        Dim lonField As String
        Dim number As Double
        Dim i As Integer
        Dim decimals As Integer
        Dim gllMode As String
        Dim rmcTime As String
        Dim rmcMode As String
        Dim zdaTime As String
        Dim offsetHours As Integer
        Dim offsetMinutes As Integer
        Dim ggaTime As String
        Dim satCount As Integer
        Dim satList As StringBuilder
        Dim msgIndex As Integer
        Dim msgCount As Integer
        Dim satIndex As Integer
        Dim gsvText As StringBuilder
        Dim satsInMsg As Integer
        Dim rmbMode As String
        Dim xteMode As String

        ' fixQuality starts as the 11376 string, the same value optFix1 picks, so it keeps that
        ' value when none of the three fix options is checked.
        fixQuality = Localization.ColumnNames.GetString(11376)
        ' An empty decimals setting falls back to 5; otherwise Val reads its leading number, so
        ' text that is not a number gives 0 and only 3 characters are taken below.
        If m_GeneralSettingsRow.udNoOfDecimalsLatLon = "" Then
            decimals = 5
        Else
            decimals = CInt(Val(m_GeneralSettingsRow.udNoOfDecimalsLatLon))
        End If

        ' Both fields are cut from fixed character positions of the input box text with 1-based
        ' Mid, each piece after the 8240 string. For latitude with 5 decimals: characters 1-2,
        ' then 8 characters from position 5, then the character at 15. Longitude uses 1-3, 8 from
        ' position 6, and 16. Characters 3-4 (or 4-5) are skipped, and a shorter text yields
        ' shorter pieces.
        latField = Localization.ColumnNames.GetString(8240) & Mid(Me.DegreesInputBox1.Text, 1, 2) & Mid(Me.DegreesInputBox1.Text, 5, decimals + 3) & Localization.ColumnNames.GetString(8240) & Mid(Me.DegreesInputBox1.Text, 15, 1)
        lonField = Localization.ColumnNames.GetString(8240) & Mid(Me.DegreesInputBox2.Text, 1, 3) & Mid(Me.DegreesInputBox2.Text, 6, decimals + 3) & Localization.ColumnNames.GetString(8240) & Mid(Me.DegreesInputBox2.Text, 16, 1)

        ' The options are tested in turn, so if more than one were checked the last one tested
        ' wins.
        If Me.optFix0.Checked Then
            fixQuality = Localization.ColumnNames.GetString(8184)
        End If
        If Me.optFix1.Checked Then
            fixQuality = Localization.ColumnNames.GetString(11376)
        End If
        If Me.optFix2.Checked Then
            fixQuality = Localization.ColumnNames.GetString(16504)
        End If

        'GLL
        If Me.chkGLL.Checked Then
            ' The date part comes from DateTimePicker1 with the 20788 pattern, while the
            ' hundredths below come from the system clock, not the picker.
            sentence = Localization.ColumnNames.GetString(18542) & latField & lonField & Localization.ColumnNames.GetString(8240) & Format(Me.DateTimePicker1.Value, Localization.ColumnNames.GetString(20788))
            ' Hundredths of a second: the first two digits of the three-digit millisecond count, so
            ' 345 gives 34 and 7 gives 00.
            sentence = sentence & Localization.ColumnNames.GetString(8774) & Mid(Now.Millisecond.ToString("000"), 1, 2)
            ' Under the rbVersion230 setting the cmbGLLmode text is appended after a prefix that
            ' depends on it: the 8696 string when the mode equals the 5092 or 18078 string, else
            ' the 20804 string. Without the setting, cmbStatus text is used and no mode field is
            ' added.
            If CBool(m_GeneralSettingsRow.rbVersion230) Then
                gllMode = Me.cmbGLLmode.Text
                If gllMode = Localization.ColumnNames.GetString(5092) OrElse gllMode = Localization.ColumnNames.GetString(18078) Then
                    sentence = sentence & Localization.ColumnNames.GetString(8696) & Me.cmbGLLmode.Text
                Else
                    sentence = sentence & Localization.ColumnNames.GetString(20804) & Me.cmbGLLmode.Text
                End If
            Else
                sentence = sentence & Localization.ColumnNames.GetString(8240) & Me.cmbStatus.Text
            End If
            ' The chkChecksum state is passed along rather than applied here; every block below
            ' ends with the same call.
            BridgeUtilities.RunPortLoop(Me.TabText, _itemCount, sentence, Me.chkChecksum.Checked)
        End If

        'RMC
        If Me.chkRMC.Checked Then
            ' As in GLL, the field joins the DateTimePicker1 value in the 20788 pattern with the
            ' current clock in the 20814 pattern.
            rmcTime = Format(Now, Localization.ColumnNames.GetString(20814))
            sentence = Localization.ColumnNames.GetString(20824) & Format(Me.DateTimePicker1.Value, Localization.ColumnNames.GetString(20788)) & rmcTime & Localization.ColumnNames.GetString(8240)
            ' Under rbVersion230 the status is reduced to two values: the 5092 string when the
            ' mode is the 5092 or 18078 string, otherwise the 17986 string; the full mode text is
            ' added at the end further down.
            If CBool(m_GeneralSettingsRow.rbVersion230) Then
                rmcMode = Me.cmbRMCmode.Text
                If rmcMode = Localization.ColumnNames.GetString(5092) OrElse rmcMode = Localization.ColumnNames.GetString(18078) Then
                    sentence = sentence & Localization.ColumnNames.GetString(5092)
                Else
                    sentence = sentence & Localization.ColumnNames.GetString(17986)
                End If
            Else
                sentence = sentence & Me.cmbStatus.Text
            End If
            sentence = sentence & latField & lonField & Localization.ColumnNames.GetString(8240)
            number = Val(Me.tbVelocity.Text)
            ' Under UseKilometers, tbSpeed is km/h and is converted to knots: 18.52 becomes 10.
            ' Val, as for the course, reads an empty box or text that is not a number as 0.
            If CBool(m_GeneralSettingsRow.rbKilometers) Then
                number = number / 1.852
                ' Every formatted number in this method goes through the same Replace of the 8240
                ' string with the 8774 string, so no formatted number carries the 8240 string that
                ' the method places between fields.
                sentence = sentence & Replace(Format(number, Localization.ColumnNames.GetString(20842)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774))
            Else
                sentence = sentence & Replace(Format(number, Localization.ColumnNames.GetString(20860)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774))
            End If
            sentence = sentence & Localization.ColumnNames.GetString(8240) & Replace(Format(Val(Me.tbCourse.Text), Localization.ColumnNames.GetString(20876)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774))
            ' The date from DateTimePicker2 in the 20890 pattern follows, then udMagVar.Value in
            ' the 8870 pattern, then the lblEastWest text as is; VTG instead uses that label to
            ' flip the sign of the variation.
            sentence = sentence & Localization.ColumnNames.GetString(8240) & Format(Me.DateTimePicker2.Value, Localization.ColumnNames.GetString(20890)) & Localization.ColumnNames.GetString(8240) & Replace(Format(Me.udMagVar.Value, Localization.ColumnNames.GetString(8870)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(8240)
            sentence = sentence & Me.lblEastWest.Text
            ' The mode field exists only under rbVersion230, so the sentence has one field fewer
            ' without it.
            If CBool(m_GeneralSettingsRow.rbVersion230) Then
                sentence = sentence & Localization.ColumnNames.GetString(8240) & Me.cmbRMCmode.Text
            End If
            BridgeUtilities.RunPortLoop(Me.TabText, _itemCount, sentence, Me.chkChecksum.Checked)
        End If

        'VTG
        If Me.chkVTG.Checked Then
            ' The first field is the tbCourse value in the 20876 pattern, followed by the 20924
            ' string.
            sentence = Localization.ColumnNames.GetString(20906) & Replace(Format(Val(Me.tbCourse.Text), Localization.ColumnNames.GetString(20876)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(20924)
            ' The variation is negated when lblEastWest matches the 17410 string, then taken from
            ' the course and wrapped once. Course 5 with variation 10 gives -5, so 355. Course 355
            ' with variation -10 gives 365, so 5. A result of exactly 360 stays 360.
            number = Val(Replace(Me.udMagVar.Text, Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)))
            If UCase(Me.lblEastWest.Text) = Localization.ColumnNames.GetString(17410) Then
                number = number * -1
            End If
            number = Val(Me.tbCourse.Text) - number
            ' The result stays within 0 to 360 only while course minus variation lies between -360
            ' and 720, since each correction is applied at most once.
            If number > 360 Then
                number = number - 360
            End If
            If number < 0 Then
                number = number + 360
            End If
            sentence = sentence & Replace(Format(number, Localization.ColumnNames.GetString(20876)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(20934)
            ' With the nautical miles setting, tbVelocity is knots and km/h is derived: 10 gives
            ' 18.52. Otherwise tbVelocity is km/h and knots are derived: 18.52 gives 10. In both
            ' branches the knots value comes first, followed by the 20944 string, and km/h second,
            ' followed by the 20954 string. The derived knots value uses the 20876 pattern, the
            ' typed one the 20860 pattern.
            If CBool(m_GeneralSettingsRow.rbNauticalMiles) Then
                sentence = sentence & Replace(Format(Val(Me.tbVelocity.Text), Localization.ColumnNames.GetString(20860)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(20944)
                number = Val(Me.tbVelocity.Text) * 1.852
                sentence = sentence & Replace(Format(number, Localization.ColumnNames.GetString(20842)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(20954)
            Else
                number = Val(Me.tbVelocity.Text) / 1.852
                sentence = sentence & Replace(Format(number, Localization.ColumnNames.GetString(20876)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(20944)
                sentence = sentence & Replace(Format(Val(Me.tbVelocity.Text), Localization.ColumnNames.GetString(20842)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(20954)
            End If
            ' As in RMC, the mode field is appended only under rbVersion230.
            If CBool(m_GeneralSettingsRow.rbVersion230) Then
                sentence = sentence & Localization.ColumnNames.GetString(8240) & Me.cmbVTGmode.Text
            End If
            BridgeUtilities.RunPortLoop(Me.TabText, _itemCount, sentence, Me.chkChecksum.Checked)
        End If

        'ZDA
        If Me.chkZDA.Checked Then
            ' The date part joins DateTimePicker1 with the current clock, then DateTimePicker2
            ' follows in the 20980 pattern.
            zdaTime = Format(Now, Localization.ColumnNames.GetString(20814))
            sentence = Localization.ColumnNames.GetString(20962) & Format(Me.DateTimePicker1.Value, Localization.ColumnNames.GetString(20788)) & zdaTime & Localization.ColumnNames.GetString(8240)
            sentence = sentence & Format(Me.DateTimePicker2.Value, Localization.ColumnNames.GetString(20980)) & Localization.ColumnNames.GetString(8240)
            offsetHours = CInt(Fix(Me.udUtcOffset.Value))
            ' The fraction of an hour in minutes: 5.5 gives 5 hours 30 minutes and 5.75 gives 45.
            ' For -3.5, Fix gives -3 and the minutes -30, made positive below.
            offsetMinutes = CInt((Me.udUtcOffset.Value - offsetHours) * 60)
            If offsetMinutes < 0 Then
                offsetMinutes = offsetMinutes * -1
            End If
            ' Hours are written with ToString, so a negative offset keeps its minus sign, while
            ' the minutes are made non-negative above.
            sentence = sentence & offsetHours.ToString & Localization.ColumnNames.GetString(8240)
            sentence = sentence & offsetMinutes.ToString
            BridgeUtilities.RunPortLoop(Me.TabText, _itemCount, sentence, Me.chkChecksum.Checked)
        End If

        'GGA
        If Me.chkGGA.Checked Then
            ' Under rbVersion230 the quality field comes straight from cmbGGAmode text, replacing
            ' the value picked by the option buttons.
            If CBool(m_GeneralSettingsRow.rbVersion230) Then
                fixQuality = Me.cmbGGAmode.Text
            End If
            ggaTime = Format(Now, Localization.ColumnNames.GetString(20814))
            sentence = Localization.ColumnNames.GetString(21004) & Format(Me.DateTimePicker1.Value, Localization.ColumnNames.GetString(20788)) & ggaTime
            sentence = sentence & latField & lonField & Localization.ColumnNames.GetString(8240) & fixQuality
            ' tbSats uses the 21022 pattern and HDOP the 21030 pattern; the altitude is the
            ' trimmed tbAltitude text, not reformatted, and tbHeight uses the 8870 pattern, each
            ' of the last two followed by the 20934 string.
            sentence = sentence & Localization.ColumnNames.GetString(8240) & Format(Me.tbSats.Value, Localization.ColumnNames.GetString(21022)) & Localization.ColumnNames.GetString(8240) & Replace(Format(Me.tbHdop.Value, Localization.ColumnNames.GetString(21030)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(8240) & Replace(Trim(Me.tbAltitude.Text), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(20934) & Replace(Format(Me.tbHeight.Value, Localization.ColumnNames.GetString(8870)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(20934)
            ' The differential age and station from the settings row depend only on optFix1, even
            ' when the quality field came from the combo; otherwise only the 8240 string is
            ' appended.
            If Me.optFix1.Checked Then
                sentence = sentence & m_GeneralSettingsRow.tbDiffAge & Localization.ColumnNames.GetString(8240) & m_GeneralSettingsRow.tbDiffStation
            Else
                sentence = sentence & Localization.ColumnNames.GetString(8240)
            End If
            BridgeUtilities.RunPortLoop(Me.TabText, _itemCount, sentence, Me.chkChecksum.Checked)
        End If

        'GSA
        If Me.chkGSA.Checked Then
            sentence = Localization.ColumnNames.GetString(21042)
            satCount = 0
            satList = New StringBuilder
            ' The list is chosen by the caption of the selected tab: the 9362 string selects
            ' chkGPS, any other caption selects chkWAAS. GSV uses the same rule.
            If Me.tabSatellites.SelectedTab.Text = Localization.ColumnNames.GetString(9362) Then
                satCount = 0
                satList.Length = 0
                ' Checked items are collected in list order, each followed by the 8240 string,
                ' stopping once satCount reaches tbSats.Value: with tbSats 4 and six items
                ' checked, the first four are taken.
                For i = 0 To Me.chkGPS.Items.Count - 1
                    If Me.chkGPS.GetItemCheckState(i) = CheckState.Checked Then
                        satList.Append(Me.chkGPS.Items(i).ToString)
                        satList.Append(Localization.ColumnNames.GetString(8240))
                        satCount = satCount + 1
                        If satCount > Me.tbSats.Value - 1 Then
                            Exit For
                        End If
                    End If
                Next
            Else
                satCount = 0
                satList.Length = 0
                For i = 0 To Me.chkWAAS.Items.Count - 1
                    If Me.chkWAAS.GetItemCheckState(i) = CheckState.Checked Then
                        satList.Append(Me.chkWAAS.Items(i).ToString)
                        satList.Append(Localization.ColumnNames.GetString(8240))
                        satCount = satCount + 1
                        If satCount > Me.tbSats.Value - 1 Then
                            Exit For
                        End If
                    End If
                Next
            End If
            sentence = sentence & satList.ToString
            ' Pads the list to 12 slots; the loop runs 12 - satCount times, so 4 satellites add 8
            ' more 8240 strings and 12 add none.
            For i = satCount To 11
                sentence = sentence & Localization.ColumnNames.GetString(8240)
            Next
            ' PDOP, HDOP and VDOP all use the 20412 pattern; HDOP here differs from the 21030
            ' pattern used in GGA.
            sentence = sentence & Replace(Format(Me.tbPdop.Value, Localization.ColumnNames.GetString(20412)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(8240) & Replace(Format(Me.tbHdop.Value, Localization.ColumnNames.GetString(20412)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(8240) & Replace(Format(Me.vdopSpin.Value, Localization.ColumnNames.GetString(20412)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774))
            BridgeUtilities.RunPortLoop(Me.TabText, _itemCount, sentence, Me.chkChecksum.Checked)
        End If

        'GSV
        If Me.chkGSV.Checked Then
            msgIndex = 0
            ' Gives the ceiling of tbSats/4, since CInt rounds to the nearest integer: 4 gives 1.4
            ' so 1, 5 gives 1.65 so 2, 7 gives 2.15 so 2, 9 gives 2.65 so 3. A count of 0 gives
            ' 0.4, so 0, and no GSV is sent.
            msgCount = CInt(Me.tbSats.Value / 4 + 0.4)
            If msgCount > 0 Then
                ' satIndex is set once before the message loop, so each message resumes scanning
                ' where the previous one stopped and no satellite appears in two messages.
                satIndex = 0
                For msgIndex = 1 To msgCount
                    gsvText = New StringBuilder
                    gsvText.Length = 0
                    sentence = Localization.ColumnNames.GetString(21068)
                    ' The header holds the message total, this message's number and the tbSats
                    ' value, not the number of checked items.
                    gsvText.Append(msgCount.ToString)
                    gsvText.Append(Localization.ColumnNames.GetString(8240))
                    gsvText.Append(msgIndex.ToString)
                    gsvText.Append(Localization.ColumnNames.GetString(8240))
                    gsvText.Append(Me.tbSats.Value.ToString)
                    If Me.tabSatellites.SelectedTab.Text = Localization.ColumnNames.GetString(9362) Then
                        ' Adds checked items until four are in the message; satIndex advances
                        ' before the test, so the next message starts after the last satellite
                        ' added. If the list runs out first, the message is sent shorter and any
                        ' later messages carry only the header.
                        Do While satIndex < Me.chkGPS.Items.Count
                            If Me.chkGPS.GetItemCheckState(satIndex) = CheckState.Checked Then
                                ' Randomize reseeds before each satellite. Rnd returns values from
                                ' 0 up to but below 1, so after Math.Round the elevation lies in
                                ' 0-90, the azimuth in 0-359 and the last value in 0-99, the
                                ' latter two in the 21086 pattern.
                                Randomize()
                                gsvText.Append(Localization.ColumnNames.GetString(8240))
                                gsvText.Append(Me.chkGPS.Items(satIndex).ToString)
                                gsvText.Append(Localization.ColumnNames.GetString(8240))
                                gsvText.Append(Math.Round(Rnd() * 90).ToString)
                                gsvText.Append(Localization.ColumnNames.GetString(8240))
                                gsvText.Append(Math.Round(Rnd() * 359).ToString(Localization.ColumnNames.GetString(21086)))
                                gsvText.Append(Localization.ColumnNames.GetString(8240))
                                gsvText.Append(Math.Round(Rnd() * 99).ToString(Localization.ColumnNames.GetString(21086)))
                                satsInMsg = satsInMsg + 1
                            End If
                            satIndex = satIndex + 1
                            If satsInMsg > 3 Then
                                satsInMsg = 0
                                Exit Do
                            End If
                        Loop
                    Else
                        ' The chkWAAS list is walked the same way, sharing satIndex and satsInMsg.
                        Do While satIndex < Me.chkWAAS.Items.Count
                            If Me.chkWAAS.GetItemCheckState(satIndex) = CheckState.Checked Then
                                Randomize()
                                gsvText.Append(Localization.ColumnNames.GetString(8240))
                                gsvText.Append(Me.chkWAAS.Items(satIndex).ToString)
                                gsvText.Append(Localization.ColumnNames.GetString(8240))
                                gsvText.Append(Math.Round(Rnd() * 90).ToString)
                                gsvText.Append(Localization.ColumnNames.GetString(8240))
                                gsvText.Append(Math.Round(Rnd() * 359).ToString(Localization.ColumnNames.GetString(21086)))
                                gsvText.Append(Localization.ColumnNames.GetString(8240))
                                gsvText.Append(Math.Round(Rnd() * 99).ToString(Localization.ColumnNames.GetString(21086)))
                                satsInMsg = satsInMsg + 1
                            End If
                            satIndex = satIndex + 1
                            If satsInMsg > 3 Then
                                satsInMsg = 0
                                Exit Do
                            End If
                        Loop
                    End If
                    sentence = sentence & gsvText.ToString
                    ' Each GSV message is sent on its own inside the loop, so one run sends
                    ' msgCount sentences.
                    BridgeUtilities.RunPortLoop(Me.TabText, _itemCount, sentence, Me.chkChecksum.Checked)
                Next
            End If
        End If

        'DTM
        If Me.chkDTM.Checked Then
            ' The DTM fields are copied verbatim from the settings row in a fixed order, with no
            ' formatting or Replace applied.
            sentence = Localization.ColumnNames.GetString(21096)
            sentence = sentence & m_GeneralSettingsRow.cmbLocalDatumCode & Localization.ColumnNames.GetString(8240)
            sentence = sentence & m_GeneralSettingsRow.tbSubdivision & Localization.ColumnNames.GetString(8240)
            sentence = sentence & m_GeneralSettingsRow.tbLatOffset & Localization.ColumnNames.GetString(8240)
            sentence = sentence & m_GeneralSettingsRow.cmbNS & Localization.ColumnNames.GetString(8240)
            sentence = sentence & m_GeneralSettingsRow.tbLonOffset & Localization.ColumnNames.GetString(8240)
            sentence = sentence & m_GeneralSettingsRow.cmbEW & Localization.ColumnNames.GetString(8240)
            sentence = sentence & m_GeneralSettingsRow.tbAltOffset & Localization.ColumnNames.GetString(8240)
            sentence = sentence & m_GeneralSettingsRow.cmbRefDatumCode
            BridgeUtilities.RunPortLoop(Me.TabText, _itemCount, sentence, Me.chkChecksum.Checked)
        End If

        'RMB
        If Me.rbNavigate.Checked AndAlso Me.chkRMB.Checked AndAlso _sentenceTotal > 0 Then
            ' RMB needs navigate mode, its checkbox and a positive _sentenceTotal, because it
            ' reads _waypoints at _sentenceTotal - 1.
            sentence = Localization.ColumnNames.GetString(21114)
            ' Under rbVersion230 the status and its separator are replaced by the 21132 or 21140
            ' string, chosen like the GLL mode; otherwise cmbStatus is followed by the 8240
            ' string.
            If CBool(m_GeneralSettingsRow.rbVersion230) Then
                rmbMode = Me.cmbRMBmode.Text
                If rmbMode = Localization.ColumnNames.GetString(5092) OrElse rmbMode = Localization.ColumnNames.GetString(18078) Then
                    sentence = sentence & Localization.ColumnNames.GetString(21132)
                Else
                    sentence = sentence & Localization.ColumnNames.GetString(21140)
                End If
            Else
                sentence = sentence & Me.cmbStatus.Text & Localization.ColumnNames.GetString(8240)
            End If
            sentence = sentence & Replace(Me.tbXte.Text, Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(8240)
            ' Only the first character of tbSteer is compared, so any text starting with the 21148
            ' string picks the 21154 value.
            sentence = sentence & IIf(Mid(Me.tbSteer.Text, 1, 1) = Localization.ColumnNames.GetString(21148), Localization.ColumnNames.GetString(21154), Localization.ColumnNames.GetString(21160)) & Localization.ColumnNames.GetString(8240)
            ' Origin is waypoint _sentenceTotal - 1 and destination is _sentenceTotal; with no
            ' route loaded _sentenceTotal is 0 and no RMB is sent. _navigationState is left
            ' holding the destination afterwards.
            _navigationState = GetGPSData(CStr(_waypoints(_sentenceTotal - 1)))
            sentence = sentence & _navigationState.Text15 & Localization.ColumnNames.GetString(8240)
            _navigationState = GetGPSData(CStr(_waypoints(_sentenceTotal)))
            sentence = sentence & _navigationState.Text15 & Localization.ColumnNames.GetString(8240)
            ' Only Text16 and Text18 of the destination data are cut, to 8 and 9 characters;
            ' Text17 and Text19 go in unchanged.
            sentence = sentence & Mid(_navigationState.Text16, 1, 8) & Localization.ColumnNames.GetString(8240) & _navigationState.Text17 & Localization.ColumnNames.GetString(8240)
            sentence = sentence & Mid(_navigationState.Text18, 1, 9) & Localization.ColumnNames.GetString(8240) & _navigationState.Text19 & Localization.ColumnNames.GetString(8240)
            ' Distance and velocity pass through the Replace; the bearing text is copied as typed.
            sentence = sentence & Replace(Me.tbDist.Text, Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(8240)
            sentence = sentence & Me.tbBearing.Text & Localization.ColumnNames.GetString(8240)
            sentence = sentence & Replace(Me.tbVelocity.Text, Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(8240)
            ' The arrival flag reads tbDist after the same Replace: 0.49 gives the 5092 string and
            ' 0.5 gives the 17986 string. An empty box reads as 0, so it also gives the 5092
            ' string.
            sentence = sentence & IIf(Val(Replace(Me.tbDist.Text, Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774))) < 0.5, Localization.ColumnNames.GetString(5092), Localization.ColumnNames.GetString(17986))
            If CBool(m_GeneralSettingsRow.rbVersion230) Then
                sentence = sentence & Localization.ColumnNames.GetString(8240) & Me.cmbRMBmode.Text
            End If
            BridgeUtilities.RunPortLoop(Me.TabText, _itemCount, sentence, Me.chkChecksum.Checked)
        End If

        'XTE
        If Me.rbNavigate.Checked AndAlso Me.chkXTE.Checked Then
            ' Unlike RMB, XTE needs no loaded route, only navigate mode and its checkbox.
            sentence = Localization.ColumnNames.GetString(21166)
            If CBool(m_GeneralSettingsRow.rbVersion230) Then
                xteMode = Me.cmbXTEmode.Text
                If xteMode = Localization.ColumnNames.GetString(5092) OrElse xteMode = Localization.ColumnNames.GetString(18078) Then
                    sentence = sentence & Localization.ColumnNames.GetString(21132)
                Else
                    sentence = sentence & Localization.ColumnNames.GetString(21140)
                End If
            Else
                sentence = sentence & Me.cmbStatus.Text & Localization.ColumnNames.GetString(8240)
            End If
            ' The 21132 string is appended here in both branches, after the status part.
            sentence = sentence & Localization.ColumnNames.GetString(21132)
            sentence = sentence & Replace(Me.tbXte.Text, Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)) & Localization.ColumnNames.GetString(8240)
            ' The steering letter follows the same first-character rule as RMB.
            sentence = sentence & IIf(Mid(Me.tbSteer.Text, 1, 1) = Localization.ColumnNames.GetString(21148), Localization.ColumnNames.GetString(21154), Localization.ColumnNames.GetString(21160)) & Localization.ColumnNames.GetString(8240)
            ' The 8924 string follows the steering field; the mode field after it exists only
            ' under rbVersion230.
            sentence = sentence & Localization.ColumnNames.GetString(8924)
            If CBool(m_GeneralSettingsRow.rbVersion230) Then
                sentence = sentence & Localization.ColumnNames.GetString(8240) & Me.cmbXTEmode.Text
            End If
            BridgeUtilities.RunPortLoop(Me.TabText, _itemCount, sentence, Me.chkChecksum.Checked)
        End If
    End Sub

End Class
