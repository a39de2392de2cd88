' Builds up to three text sentences about this target vessel and writes each one to the output
' window. The inputs are the form's position, name, speed, course and heading boxes, plus the
' own-ship record. SendPositionReport first takes a bearing and distance from own ship to the
' target. It passes these, with both ships' speed and course, to CalculateCpa and keeps the
' closest-approach distance and minutes. The first sentence goes out only while IsConnected, the
' other two only while IsReading.
Partial Public Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub SendPositionReport(ByVal sender As Object, ByVal e As EventArgs)
        Dim Str1 As String
        Dim Str2 As String
        Dim Str3 As String
        Dim RealDistance As Double
        Dim RealTime As Double
        Dim CommCourse As Double
        Dim CommSpeed As Double
        Dim OwnShip As OwnShipInfo
        Dim mypt As CourseAndDistance.DecPos
        Dim myPoint As CourseAndDistance.DecPos
        Dim MyDistance As Decimal
        Dim OwnSpeedReal As Double
        Dim OwnCourseReal As Double
        Dim TargetSpeedReal As Double
        Dim TargetCourseReal As Double
        Dim MyDistanceReal As Double
        Dim MyTimeReal As Double
        Dim MyCPA As CpaCalculator.CPA_Dist_and_Time
        Dim sb As System.Text.StringBuilder
        ' Only the second sentence reads this flag, so the first and third sentences go out
        ' whether or not the CPA computation succeeded.
        Dim CpaValid As Boolean = True

        ' Own-ship data is looked up by a resource-string key and cast to OwnShipInfo. Its
        ' latitude, longitude, speed and course are the reference side of the geometry below.
        OwnShip = CType(GetOwnShipInfo(Localization.ColumnNames.GetString(8762)), OwnShipInfo)
        ' If any conversion or the CPA call throws, every result not yet assigned keeps its
        ' default of zero. The sentence carrying those values is then not sent.
        Try
            ' mypt is own ship and myPoint is the target, read from the masked latitude and
            ' longitude boxes. Latitude goes through ToDecimalValue and longitude through
            ' ToDecimalLenient, so the two axes are converted by different helpers.
            mypt.DecLat = ToDecimalValue(OwnShip.Latitude)
            mypt.DecLon = ToDecimalLenient(OwnShip.Longitude)
            myPoint.DecLat = ToDecimalValue(GetMaskedText(GetLatitudeBox(Me)))
            myPoint.DecLon = ToDecimalLenient(GetMaskedText(GetLongitudeBox(Me)))
            ' CourseAndDistance is built from own ship to target, so GetCourse and GetDistance
            ' describe the target as seen from own ship.
            Dim vCad As New CourseAndDistance(mypt, myPoint)
            MyDistance = GetDistance(vCad)
            Dim twCourse As Decimal = GetCourse(vCad)
            OwnSpeedReal = ToDoubleValue(OwnShip.Speed)
            OwnCourseReal = ToDoubleValue(OwnShip.Course)
            ' The target's SOG and COG text gets the same 8240-to-8774 substitution used on output
            ' values before ParseDouble reads it.
            TargetSpeedReal = ParseDouble(ReplaceText(GetTextBoxText(GetSogBox(Me)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774), 1, -1, CompareMethod.Binary))
            TargetCourseReal = ParseDouble(ReplaceText(GetTextBoxText(GetCogBox(Me)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774), 1, -1, CompareMethod.Binary))
            ' MyDistanceReal receives the course from GetCourse and MyTimeReal the distance from
            ' GetDistance. They are passed to CalculateCpa in that order as its last two
            ' arguments.
            MyDistanceReal = ToDoubleValue(twCourse)
            MyTimeReal = ToDoubleValue(MyDistance)
            ' The result's Distance and Minutes become the closest-approach fields of the second
            ' sentence.
            MyCPA = CType(CalculateCpa(New CpaCalculator(), OwnSpeedReal, OwnCourseReal, TargetSpeedReal, TargetCourseReal, MyDistanceReal, MyTimeReal), CpaCalculator.CPA_Dist_and_Time)
            RealDistance = MyCPA.Distance
            RealTime = MyCPA.Minutes
            ' CommCourse and CommSpeed copy the course and distance just computed. For example, a
            ' course of 45 and a distance of 3.2 give CommCourse 45 and CommSpeed 3.2, formatted
            ' later with formats 8850 and 8870.
            CommCourse = MyDistanceReal
            CommSpeed = MyTimeReal
        Catch ex As System.Exception
            CpaValid = False
        End Try

        ' Str2 and Str3 slice the masked text at fixed positions: latitude at start 1 for 2, start
        ' 5 for 8 and start 15 for 1; longitude at start 1 for 3, start 6 for 8 and start 16 for
        ' 1. Both depend on the box masks keeping that layout, and each begins with string 8240
        ' and repeats it before the last slice.
        Str2 = ConcatText(New String() {Localization.ColumnNames.GetString(8240), GetSubstring(GetMaskedText(GetLatitudeBox(Me)), 1, 2), GetSubstring(GetMaskedText(GetLatitudeBox(Me)), 5, 8), Localization.ColumnNames.GetString(8240), GetSubstring(GetMaskedText(GetLatitudeBox(Me)), 15, 1)})
        Str3 = ConcatText(New String() {Localization.ColumnNames.GetString(8240), GetSubstring(GetMaskedText(GetLongitudeBox(Me)), 1, 3), GetSubstring(GetMaskedText(GetLongitudeBox(Me)), 6, 8), Localization.ColumnNames.GetString(8240), GetSubstring(GetMaskedText(GetLongitudeBox(Me)), 16, 1)})

        ' First sentence: strings 8780 and 8790, the formatted SequenceValue, the sliced position,
        ' the vessel name, then GetCurrentValue formatted with 8810.
        If IsConnected Then
            Dim sb2 As New System.Text.StringBuilder
            AppendText(sb2, Localization.ColumnNames.GetString(8780))
            AppendText(sb2, Localization.ColumnNames.GetString(8790))
            AppendText(sb2, FormatValue(SequenceValue, Localization.ColumnNames.GetString(8802)))
            AppendText(sb2, Str2)
            AppendText(sb2, Str3)
            AppendText(sb2, Localization.ColumnNames.GetString(8240))
            AppendText(sb2, GetTextBoxText(GetNameBox(Me)))
            AppendText(sb2, Localization.ColumnNames.GetString(8240))
            ' Every occurrence of string 8240 in a formatted number is replaced by 8774, so a
            ' value cannot contain the string placed between fields.
            AppendText(sb2, ReplaceText(FormatValue(GetCurrentValue(), Localization.ColumnNames.GetString(8810)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774), 1, -1, CompareMethod.Binary))
            AppendText(sb2, Localization.ColumnNames.GetString(8240))
            AppendText(sb2, Localization.ColumnNames.GetString(8832))
            AppendText(sb2, Localization.ColumnNames.GetString(8240))
            Str1 = BuildText(sb2)
            ' All three sentences share ReadCount and SequenceValue, and this method never
            ' changes either value. Repeated calls therefore reuse the same numbers.
            WriteSentence(GetOutputWindow(Me), ReadCount, Str1, True)
        End If

        ' Second sentence: bearing and distance to the target, the target's SOG and COG, CPA
        ' distance and minutes, a flag from chkCpaEnabled, the name and the current value.
        If IsReading AndAlso CpaValid Then
            sb = New System.Text.StringBuilder
            AppendText(sb, Localization.ColumnNames.GetString(8780))
            AppendText(sb, Localization.ColumnNames.GetString(8838))
            AppendText(sb, FormatValue(SequenceValue, Localization.ColumnNames.GetString(8802)))
            AppendText(sb, Localization.ColumnNames.GetString(8240))
            AppendText(sb, ReplaceText(FormatValue(CommCourse, Localization.ColumnNames.GetString(8850)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774), 1, -1, CompareMethod.Binary))
            AppendText(sb, Localization.ColumnNames.GetString(8240))
            AppendText(sb, ReplaceText(FormatValue(CommSpeed, Localization.ColumnNames.GetString(8870)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774), 1, -1, CompareMethod.Binary))
            AppendText(sb, Localization.ColumnNames.GetString(8240))
            AppendText(sb, Localization.ColumnNames.GetString(8832))
            AppendText(sb, Localization.ColumnNames.GetString(8240))
            ' SOG and COG are read again from the boxes through ToNumber rather than reusing
            ' TargetSpeedReal and TargetCourseReal.
            AppendText(sb, ReplaceText(FormatValue(ToNumber(GetTextBoxText(GetSogBox(Me))), Localization.ColumnNames.GetString(8884)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774), 1, -1, CompareMethod.Binary))
            AppendText(sb, Localization.ColumnNames.GetString(8240))
            AppendText(sb, ReplaceText(FormatValue(ToNumber(GetTextBoxText(GetCogBox(Me))), Localization.ColumnNames.GetString(8870)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774), 1, -1, CompareMethod.Binary))
            AppendText(sb, Localization.ColumnNames.GetString(8240))
            AppendText(sb, Localization.ColumnNames.GetString(8832))
            AppendText(sb, Localization.ColumnNames.GetString(8240))
            AppendText(sb, ReplaceText(FormatValue(RealDistance, Localization.ColumnNames.GetString(8850)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774), 1, -1, CompareMethod.Binary))
            AppendText(sb, Localization.ColumnNames.GetString(8240))
            AppendText(sb, ReplaceText(FormatValue(RealTime, Localization.ColumnNames.GetString(8902)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774), 1, -1, CompareMethod.Binary))
            AppendText(sb, Localization.ColumnNames.GetString(8240))
            ' A checked box appends 8918 and an unchecked one appends 8924; the same 8924 also
            ' closes the third sentence.
            If ParseBoolean(GetCheckedValue(chkCpaEnabled)) Then
                AppendText(sb, Localization.ColumnNames.GetString(8918))
            Else
                AppendText(sb, Localization.ColumnNames.GetString(8924))
            End If
            AppendText(sb, Localization.ColumnNames.GetString(8240))
            AppendText(sb, GetTextBoxText(GetNameBox(Me)))
            AppendText(sb, Localization.ColumnNames.GetString(8240))
            AppendText(sb, Localization.ColumnNames.GetString(8832))
            AppendText(sb, Localization.ColumnNames.GetString(8240))
            ' Two 8240 strings in a row leave one field empty before the current value.
            AppendText(sb, Localization.ColumnNames.GetString(8240))
            AppendText(sb, ReplaceText(FormatValue(GetCurrentValue(), Localization.ColumnNames.GetString(8810)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774), 1, -1, CompareMethod.Binary))
            AppendText(sb, Localization.ColumnNames.GetString(8240))
            ' This sentence ends with 5092 instead of the 8240 written after the other fields.
            AppendText(sb, Localization.ColumnNames.GetString(5092))
            Str1 = BuildText(sb)
            WriteSentence(GetOutputWindow(Me), ReadCount, Str1, True)
        End If

        ' The third sentence needs only IsReading. It holds heading, COG and SOG from the boxes
        ' via ToNumber, separated by 8696 and 8942, followed by fixed strings 8952, 8952 and 8924.
        If IsReading Then
            Dim sb3 As New System.Text.StringBuilder
            AppendText(sb3, Localization.ColumnNames.GetString(8780))
            AppendText(sb3, Localization.ColumnNames.GetString(8930))
            AppendText(sb3, ReplaceText(FormatValue(ToNumber(GetTextBoxText(GetHeadingBox(Me))), Localization.ColumnNames.GetString(8870)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774), 1, -1, CompareMethod.Binary))
            AppendText(sb3, Localization.ColumnNames.GetString(8696))
            AppendText(sb3, ReplaceText(FormatValue(ToNumber(GetTextBoxText(GetCogBox(Me))), Localization.ColumnNames.GetString(8870)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774), 1, -1, CompareMethod.Binary))
            AppendText(sb3, Localization.ColumnNames.GetString(8942))
            AppendText(sb3, ReplaceText(FormatValue(ToNumber(GetTextBoxText(GetSogBox(Me))), Localization.ColumnNames.GetString(8884)), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774), 1, -1, CompareMethod.Binary))
            AppendText(sb3, Localization.ColumnNames.GetString(8942))
            AppendText(sb3, Localization.ColumnNames.GetString(8952))
            AppendText(sb3, Localization.ColumnNames.GetString(8952))
            AppendText(sb3, Localization.ColumnNames.GetString(8924))
            Str1 = BuildText(sb3)
            WriteSentence(GetOutputWindow(Me), ReadCount, Str1, True)
        End If
    End Sub
End Class
