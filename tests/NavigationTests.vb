Imports AISTargetsCreator

Public Class NavigationTests
    Private Shared Function Pos(latMinutes As Decimal, lonMinutes As Decimal) As CourseAndDistance.DecPos
        Dim p As New CourseAndDistance.DecPos
        p.DecLat = latMinutes
        p.DecLon = lonMinutes
        Return p
    End Function

    <Fact>
    Public Sub CourseAndDistanceNorthEastAndAlongAParallel()
        ' One degree due north is 60 NM on course 0/360.
        Dim north As New CourseAndDistance(Pos(3000D, 600D), Pos(3060D, 600D))
        Assert.InRange(CDbl(north.Distance), 59.9, 60.1)
        Assert.True(CDbl(north.Course) < 0.5 OrElse CDbl(north.Course) > 359.5, north.Course.ToString())

        ' One degree east along latitude 60 is 30 NM on course 090.
        Dim east As New CourseAndDistance(Pos(3600D, 600D), Pos(3600D, 660D))
        Assert.Equal(90D, east.Course)
        Assert.InRange(CDbl(east.Distance), 29.9, 30.1)

        ' South-west quadrant.
        Dim sw As New CourseAndDistance(Pos(3000D, 600D), Pos(2940D, 540D))
        Assert.InRange(CDbl(sw.Course), 180.0, 270.0)

        ' Across the 180th meridian the short way: 179.5 E to 179.5 W along latitude 60 is one
        ' degree east, and so is the leg from 50 N to 51 N.
        Dim eastOverTheDateLine As New CourseAndDistance(Pos(3600D, 10770D), Pos(3600D, -10770D))
        Assert.Equal(90D, eastOverTheDateLine.Course)
        Assert.InRange(CDbl(eastOverTheDateLine.Distance), 29.9, 30.1)
        Dim northEastOverTheDateLine As New CourseAndDistance(Pos(3000D, 10770D), Pos(3060D, -10770D))
        Assert.InRange(CDbl(northEastOverTheDateLine.Course), 0.0, 90.0)
        Assert.InRange(CDbl(northEastOverTheDateLine.Distance), 60.0, 80.0)
    End Sub

    <Fact>
    Public Sub CpaForClosingAndOpeningTargets()
        Dim calc As New CpaCalculator()
        ' Target 6 NM dead ahead, stopped, own ship at 12 kn: collision in 30 minutes.
        Dim closing = CType(calc.CalcCPA(12, 0, 0, 0, 6, 0), CpaCalculator.CPA_Dist_and_Time)
        Assert.Equal(0.0, closing.Distance, 6)
        Assert.Equal(30.0, closing.Minutes, 6)

        ' Target 10 NM off the starboard bow (8 ahead, 6 to starboard), stopped, own ship north
        ' at 10 kn: it passes at 6 NM in 48 minutes.
        Dim passing = CType(calc.CalcCPA(10, 0, 0, 0, 10, Math.Atan2(6, 8) * 180 / Math.PI), CpaCalculator.CPA_Dist_and_Time)
        Assert.Equal(6.0, passing.Distance, 6)
        Assert.Equal(48.0, passing.Minutes, 6)

        ' Target 4 NM ahead running away north at 10 kn: the CPA lies in the past.
        Dim past = CType(calc.CalcCPA(0, 0, 10, 0, 4, 0), CpaCalculator.CPA_Dist_and_Time)
        Assert.True(past.Minutes < 0)

        ' Same course and speed as the own ship: the range stays 3 NM.
        Dim abeam = CType(calc.CalcCPA(10, 45, 10, 45, 3, 90), CpaCalculator.CPA_Dist_and_Time)
        Assert.Equal(3.0, abeam.Distance, 6)
        Assert.Equal(0.0, abeam.Minutes, 6)
    End Sub
End Class
