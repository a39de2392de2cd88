' Restores a tab's settings from the GpsTable row whose ID equals TabText, and scrolls tree nodes
' whose first word matches that text into view. Incoming comma-separated sentences are split into
' numbered label fields, with the checksum after the asterisk kept separately. Positions are
' dead-reckoned in minutes of arc from course and speed. Each position step stores the current
' time in _lastFixTime.
Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub LoadGpsRows()
        Try
            ' Rows match when their ID equals the tab's text. The loop does not stop at a match,
            ' so if several rows share the ID the last one's values remain. An exception, such as
            ' a failed CDate or CDec conversion, ends the load with only the controls set before
            ' it filled in.
            For Each R As dsInstruments.GpsRow In AisInstrumentData.BridgeUtilities.GpsTable.Rows
                If (R.ID = Me.TabText) Then
                    _pendingText = R.lblScenarioRoute
                    _lastSentence = R.tbVelocity
                    tbDesc.Text = R.Description
                    DegreesInputBox1.Text = R.DegreesInputBox1
                    DegreesInputBox2.Text = R.DegreesInputBox2
                    tbCourse.Text = R.tbCourse
                    tbVelocity.Text = R.tbVelocity
                    tbAltitude.Text = R.tbAltitude
                    DateTimePicker2.Value = CDate(R.DateTimePicker2)
                    DateTimePicker1.Value = CDate(R.DateTimePicker1)
                    udUtcOffset.Value = CDec(R.udUTCOffset)
                    udMagVar.Value = CDec(R.tbMagVar)
                    lblEastWest.Text = R.lblEW
                    chkGga.Checked = R.GgaEnabled
                    chkGll.Checked = R.GllEnabled
                    chkGsa.Checked = R.GsaEnabled
                    chkGsv.Checked = R.GsvEnabled
                    chkRmc.Checked = R.RmcEnabled
                    chkVtg.Checked = R.VtgEnabled
                    ' A stored Zda value may be missing (DBNull), which is shown as unchecked.
                    If Not R.IschkZDANull Then
                        chkZda.Checked = CBool(R.ZdaEnabled)
                    Else
                        chkZda.Checked = False
                    End If
                    chkRmb.Checked = R.RmbEnabled
                    lblScenarioRoute.Text = R.lblScenarioRoute
                    udPosUpdate.Value = CDec(R.udPosUpdate)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub WalkTreeNodes(ByVal parentNode As TreeNode)
        For Each T As TreeNode In parentNode.Nodes
            ' Only the first space-separated word of a node's text is compared, so a node "Gps1
            ' extra" matches a tab named "Gps1". Recursion visits every descendant depth-first,
            ' and each match is made visible.
            If (T.Text.Split(" "c)(0) = Me.TabText) Then
                T.EnsureVisible()
            End If
            WalkTreeNodes(T)
        Next
    End Sub

    Private Function GetGPSData(ByVal sMessage As String) As LabelTexts
        Dim TReturn As New LabelTexts
        Dim dataAllinOne() As String = sMessage.Split(New Char() {","c})
        ' The last field carries the checksum after an asterisk. For "HDR,a,b*4F", Text28 is "4F"
        ' and the last field becomes "b". With no asterisk, Text28 is empty.
        Dim lastdataAllinone() As String = dataAllinOne(dataAllinOne.Length - 1).Split(New Char() {"*"c})
        If (lastdataAllinone.Length > 1) Then
            TReturn.Text28 = lastdataAllinone(1)
            dataAllinOne(dataAllinOne.Length - 1) = lastdataAllinone(0)
        Else
            TReturn.Text28 = ""
        End If
        Dim sNMEAHeader As String = dataAllinOne(0)
        ' The first header needs at least twelve comma fields and the second at least six; shorter
        ' sentences make the indexing throw. Text28 keeps its checksum in every branch.
        If (sNMEAHeader = ResourceStrings.StringTable.GetString(18510)) Then
            TReturn.Text03 = dataAllinOne(1)
            TReturn.Text04 = dataAllinOne(2)
            TReturn.Text05 = dataAllinOne(3)
            TReturn.Text06 = dataAllinOne(4)
            TReturn.Text07 = dataAllinOne(5)
            TReturn.Text08 = dataAllinOne(6)
            TReturn.Text24 = dataAllinOne(7)
            TReturn.Text25 = dataAllinOne(8)
            TReturn.Text02 = dataAllinOne(9)
            TReturn.Text26 = dataAllinOne(10)
            TReturn.Text27 = dataAllinOne(11)
        ElseIf (sNMEAHeader = ResourceStrings.StringTable.GetString(20422)) Then
            TReturn.Text16 = dataAllinOne(1)
            TReturn.Text17 = dataAllinOne(2)
            TReturn.Text18 = dataAllinOne(3)
            TReturn.Text19 = dataAllinOne(4)
            TReturn.Text15 = dataAllinOne(5)
        Else
            ' Any other header clears the numbered label fields, but Text28 is left as set above.
            TReturn.Text25 = ""
            TReturn.Text15 = ""
            TReturn.Text23 = ""
            TReturn.Text21 = ""
            TReturn.Text16 = ""
            TReturn.Text18 = ""
            TReturn.Text17 = ""
            TReturn.Text20 = ""
            TReturn.Text22 = ""
            TReturn.Text02 = ""
            TReturn.Text09 = ""
            TReturn.Text03 = ""
            TReturn.Text04 = ""
            TReturn.Text11 = ""
            TReturn.Text05 = ""
            TReturn.Text07 = ""
            TReturn.Text26 = ""
            TReturn.Text27 = ""
            TReturn.Text06 = ""
            TReturn.Text10 = ""
            TReturn.Text14 = ""
            TReturn.Text01 = ""
            TReturn.Text24 = ""
            TReturn.Text13 = ""
            TReturn.Text08 = ""
            TReturn.Text12 = ""
        End If
        Return TReturn
    End Function

    Private Function ConvertToPosition(ByVal latitude As Decimal, ByVal longitude As Decimal, ByVal bearing As Decimal, ByVal speed As Decimal) As AisInstrumentData.BridgeUtilities.DecimalPair
        Dim ReturnBaseStation As New AisInstrumentData.BridgeUtilities.DecimalPair
        Dim wrap As Long
        Dim latDeg, latMin, totalMin, latMinFrac, latitudeDeg, lonMinFrac, longitudeDeg, course,
            bearingRad, newLongitude, lonDeg, lonMin, distance, elapsed, radToDeg, newLatitude,
            mercNew, mercOld, wholeDeg, minutes As Double

        ' Inputs are minutes of arc. Int floors toward negative infinity while VB Mod keeps the
        ' dividend's sign, so the next steps add back the difference. For -90.5, latDeg is -2,
        ' latMin is -30.5 and totalMin is -150.5. The correction adds 60, giving 29.5, so
        ' latitudeDeg is -2 + 29.5/60 = -1.5083. Positive inputs get a zero correction.
        latDeg = CDbl(Int(latitude / 60 / 1))
        latMin = CDbl((latitude / 1) Mod 60)
        totalMin = (latDeg * 60 + latMin) * 1
        latMin += (CDbl(latitude) - totalMin) / 1
        latMinFrac = latMin / 60
        latitudeDeg = latDeg + latMinFrac

        lonDeg = CDbl(Int(longitude / 60 / 1))
        lonMin = CDbl((longitude / 1) Mod 60)
        totalMin = (lonDeg * 60 + lonMin) * 1
        lonMin += (CDbl(longitude) - totalMin) / 1
        lonMinFrac = lonMin / 60
        longitudeDeg = lonDeg + lonMinFrac

        ' With an interval set, the step covers one timer period in seconds; otherwise the step is
        ' fixed at one second.
        If tbInterval.Value <> 0 Then
            elapsed = PositionUpdateTimerInterval / 1000
        Else
            elapsed = DateDiff(DateInterval.Second, _lastFixTime, Now)
            elapsed = 1
        End If
        _lastFixTime = Now

        ' Speed is per hour, so this is the ground covered in the elapsed seconds, in minutes of
        ' arc since dividing by 60 later gives degrees. A speed of 3600 over one second gives 1
        ' minute.
        distance = CDbl(speed / 3600) * elapsed
        bearingRad = CDbl(bearing)
        course = bearingRad

        ' Due east or west, latitude does not change and tan of the course is unbounded. Longitude
        ' instead moves by departure divided by the cosine of latitude: at 90 the longitude value
        ' decreases, and at 270 it increases.
        If course = 90 OrElse course = 270 Then
            latitude = CDec((latDeg * 60 + latMin) * 1)
            radToDeg = 57.29577951
            latitudeDeg /= radToDeg
            bearingRad /= radToDeg
            newLongitude = longitudeDeg - distance * Math.Sin(bearingRad) / (60 * Math.Cos(latitudeDeg))
            wholeDeg = Int(newLongitude)
            minutes = (newLongitude - wholeDeg) * 60
            longitude = CDec((wholeDeg * 60 + minutes) * 1)
        Else
            radToDeg = 57.29577951
            bearingRad /= radToDeg
            ' This is a rhumb-line step. Latitude changes by distance times cos(course) over 60
            ' degrees. Longitude changes by tan(course) times the difference of the Mercator terms
            ' ln tan(45° + lat/2), converted back to degrees.
            newLatitude = distance * Math.Cos(bearingRad) / 60 + latitudeDeg
            mercNew = 45 + newLatitude / 2
            mercNew /= radToDeg
            ' Integer degrees times 60 plus the fractional minutes rebuilds total minutes, so
            ' 45.5° gives 2730.
            wholeDeg = Int(newLatitude)
            minutes = (newLatitude - wholeDeg) * 60
            latitude = CDec((wholeDeg * 60 + minutes) * 1)
            mercOld = 45 + latitudeDeg / 2
            mercOld /= radToDeg
            newLongitude = longitudeDeg - radToDeg * Math.Tan(bearingRad) * Math.Log(Math.Tan(mercNew) / Math.Tan(mercOld))
            bearingRad *= radToDeg
            ' For courses 180 and 360 the input longitude is returned unchanged.
            If course = 180 OrElse course = 360 Then
                longitude = CDec((lonDeg * 60 + lonMin) * 1)
            Else
                wholeDeg = Int(newLongitude)
                minutes = (newLongitude - wholeDeg) * 60
                longitude = CDec((wholeDeg * 60 + minutes) * 1)
            End If
        End If

        ' Results beyond ±10800 minutes (±180°) are shifted by 21600 minutes, so 10900 becomes
        ' -10700.
        If longitude < -10800 Then
            wrap = 10800
            longitude = longitude + wrap + 10800
        End If
        If longitude > 10800 Then
            wrap = 10800
            longitude = longitude - wrap - 10800
        End If

        ' Latitude and longitude are returned as minutes of arc in FirstValue and SecondValue.
        ReturnBaseStation.FirstValue = latitude
        ReturnBaseStation.SecondValue = longitude
        Return ReturnBaseStation
    End Function
End Class
