' Computes the rhumb-line (Mercator sailing) course and distance between two positions given in
' minutes of arc. The constructor runs the calculation once and stores the course in degrees and
' the distance in nautical miles. The read-only properties then expose those two values. Two
' positions on the same latitude are handled as due east or west, with a departure distance.
Imports System.Math
Public Class CourseAndDistance
    Public Structure DecPos
        Public DecLat As Decimal
        Public DecLon As Decimal

    End Structure

    Private m_Course As Decimal
    Private m_Distance As Decimal

    Public Sub New(ByVal FromPos As DecPos, ByVal ToPos As DecPos)

        'Calculate course
        CalculateDistanceAndCourseEx(FromPos, ToPos)

    End Sub

    Public ReadOnly Property Course() As Decimal
        Get
            Return m_Course
        End Get
    End Property

    Public ReadOnly Property Distance() As Decimal
        Get
            Return m_Distance
        End Get
    End Property

    'Positions are given in minutes
    Private Sub CalculateDistanceAndCourseEx(ByVal From As DecPos, ByVal [To] As DecPos)

        Dim Lat As Double
        Dim Lon As Double

        Dim PosLat As Double
        Dim PosLon As Double

        Dim RadToDeg As Double

        Dim Course As Double
        Dim dDistance As Double

        ' The structures arrive ByVal as copies, so negating longitudes here leaves the caller's
        ' values unchanged; every later longitude difference depends on this flip.
        From.DecLon *= -1
        [To].DecLon *= -1

        ' Latitude is capped just below 90 degrees (5400 minutes), so Tan(45 + lat/2) further down
        ' stays finite.
        If CDbl(From.DecLat) > 5399.999999 Then
            From.DecLat = 5399.999999D
        End If

        If CDbl([To].DecLat) > 5399.999999 Then
            [To].DecLat = 5399.999999D
        End If

        If From.DecLon > 21600D Then
            From.DecLon = 21600D
        End If

        If [To].DecLon > 21600D Then
            [To].DecLon = 21600D
        End If

        PosLat = CDbl(From.DecLat / 60D)
        PosLon = CDbl(From.DecLon / 60D)
        Lat = CDbl([To].DecLat / 60D)
        Lon = CDbl([To].DecLon / 60D)

        RadToDeg = 57.29577951

        ' Equal latitudes would make the Mercator difference zero. Example: input longitudes 600
        ' and 1200 become -10 and -20 degrees, giving a difference of -10 and course 90.
        If PosLat = Lat Then
            ' The longitude difference the short way, within +/-180 degrees.
            Dim DiffLonDeg As Double = IEEERemainder(Lon - PosLon, 360.0#)
            If DiffLonDeg > 0 Then
                Course = 270.0#
            End If

            If DiffLonDeg <= 0 Then
                Course = 90.0#
            End If

            m_Course = CDec(Course)

            'Calculate Distance in NM
            PosLat /= RadToDeg
            ' Departure example: 10 degrees of longitude at latitude 60 gives 60 * 10 * 0.5 = 300
            ' NM.
            dDistance = 60 * (DiffLonDeg * Cos(PosLat))

            If dDistance < 0 Then
                dDistance *= -1
            End If

            m_Distance = CDec(dDistance)
        Else
            'Calculate the angle for our course
            Dim DiffLon As Double = PI * IEEERemainder(PosLon - Lon, 360.0#) / 180.0#
            Dim ToMerc As Double = (45.0# + Lat / 2.0#) / RadToDeg
            Dim FromMerc As Double = 45.0# + PosLat / 2.0#
            FromMerc /= RadToDeg
            Dim MercDiff As Double = Tan(ToMerc) / Tan(FromMerc)
            MercDiff = Log(MercDiff)
            ' Example: from 0,0 to 60 minutes north and east, DiffLon and MercDiff are both about
            ' 0.01745, giving roughly 45 degrees.
            Course = Atan(DiffLon / MercDiff)
            Course *= RadToDeg

            ' Atan only spans -90 to 90. Northbound negative courses wrap by 360, and southbound
            ' ones are shifted by 180.
            If PosLat <= Lat Then
                If DiffLon < 0 Then
                    Course += 360.0#
                End If

                If PosLon = Lon Then
                    Course = 360.0#
                End If
            Else
                If PosLon > Lon Then
                    Course += 180.0#
                End If

                If PosLon < Lon Then
                    Course = 180.0# + Course
                End If

                If PosLon = Lon Then
                    Course = 180.0#
                End If
            End If

            m_Course = CDec(Course)

            'Calculate Distance in NM
            Course /= RadToDeg
            ' On southbound courses the latitude change and the cosine are both negative, so the
            ' result stays positive. Example: a 45 degree course over 1 degree of latitude gives
            ' about 84.85 NM.
            dDistance = 60 * ((Lat - PosLat) / Cos(Course))
            m_Distance = CDec(Format(dDistance, ""))
        End If

    End Sub

End Class
