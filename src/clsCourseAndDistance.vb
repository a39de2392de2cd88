''' <summary>
''' Computes the rhumb-line course and distance between two positions given in minutes of arc, using
''' the Mercator latitude term log(tan(45 + lat/2)). The constructor does all the work through
''' CalcCoursAndDist, which stores the results in mCourse and mDistance. Course and Distance only
''' read those fields, so each instance holds one fixed leg.
''' </summary>
Public Class clsCourseAndDistance

#Region "Public"

    Public Sub New(ByVal FromPos As clsCourseAndDistance.DecPos, ByVal ToPos As clsCourseAndDistance.DecPos)
        Call CalcCoursAndDist(FromPos, ToPos)
    End Sub

    Public ReadOnly Property Course() As Decimal

        Get
            Return mCourse
        End Get

    End Property

    Public ReadOnly Property Distance() As Decimal

        Get
            Return mDistance
        End Get

    End Property

#End Region

#Region "Private"

    ''' <summary>
    ''' Positions are in minutes of arc and are divided by 60 below. DecPos is a structure passed
    ''' ByVal, so the negation and clamping change only local copies.
    ''' </summary>
    Private Sub CalcCoursAndDist(ByVal Pos As clsCourseAndDistance.DecPos, ByVal Pos1 As clsCourseAndDistance.DecPos)
        Dim lat1 As Double
        Dim lon1 As Double
        Dim lat2 As Double
        Dim lon2 As Double
        Dim r2d As Double
        Dim crs As Double
        Dim dist As Double

        Dim dLon As Double
        Dim t1 As Double
        Dim t2 As Double
        Dim q As Double

        Dim fmt As String
        fmt = "0.000"

        Pos.DecLon *= -1
        Pos1.DecLon *= -1

        ' Latitude is held just under 90 degrees, where tan(45 + lat/2) grows without bound.
        ' Longitude is capped at 360 degrees.
        If CDbl(Pos.DecLat) > 5399.999999 Then
            Pos.DecLat = 5399.999999D
        End If

        If CDbl(Pos1.DecLat) > 5399.999999 Then
            Pos1.DecLat = 5399.999999D
        End If

        If Pos.DecLon > 21600D Then
            Pos.DecLon = 21600D
        End If

        If Pos1.DecLon > 21600D Then
            Pos1.DecLon = 21600D
        End If

        lat1 = CDbl(Pos.DecLat / 60D)
        lon1 = CDbl(Pos.DecLon / 60D)
        lat2 = CDbl(Pos1.DecLat / 60D)
        lon2 = CDbl(Pos1.DecLon / 60D)

        r2d = 57.29577951               ' 180.0 / PI

        ' Equal latitudes would make q zero (log of 1), so the Else branch handles due east or
        ' west legs.
        If lat1 <> lat2 Then

            ' IEEERemainder wraps the difference into -180..180, so the course takes the shorter
            ' way round.
            dLon = Math.PI * Math.IEEERemainder(lon1 - lon2, 360.0) / 180.0
            t2 = (45.0 + lat2 / 2.0) / r2d
            t1 = 45.0 + lat1 / 2.0
            t1 /= r2d
            q = Math.Tan(t2) / Math.Tan(t1)
            q = Math.Log(q)
            crs = Math.Atan(dLon / q)
            crs *= r2d

            ' Atan yields -90..90 degrees. These steps move it into the quadrant set by the order
            ' of the latitudes and longitudes, and a due north leg is reported as 360.
            If lat1 <= lat2 Then
                If dLon < 0.0 Then
                    crs += 360.0
                End If
                If lon1 = lon2 Then
                    crs = 360.0
                End If
            Else
                If lon1 > lon2 Then
                    crs += 180.0
                End If
                If lon1 < lon2 Then
                    crs = 180.0 + crs
                End If
                If lon1 = lon2 Then
                    crs = 180.0
                End If
            End If

            mCourse = CDec(Format(crs, fmt))

            crs /= r2d
            ' Distance is the latitude change divided by cos(course). On southerly legs both are
            ' negative, so the result stays positive.
            dist = 60.0 * ((lat2 - lat1) / Math.Cos(crs))

            mDistance = CDec(Format(dist, fmt))

        Else

            ' The longitude difference the short way, within +/-180 degrees.
            Dim dLonDeg As Double = Math.IEEERemainder(lon2 - lon1, 360.0)
            If dLonDeg > 0.0 Then
                crs = 270.0
            End If
            ' Example: both positions at latitude 0, with the second given 60 minutes more
            ' longitude. After negation dLonDeg is -1, so the course is 90 and the distance 60.
            If dLonDeg <= 0.0 Then
                crs = 90.0
            End If

            mCourse = CDec(crs)

            lat1 /= r2d
            dist = 60.0 * (dLonDeg * Math.Cos(lat1))

            If dist < 0.0 Then
                dist *= -1.0
            End If

            mDistance = CDec(dist)

        End If

    End Sub

#End Region

#Region "Types"

    Public Structure DecPos
        Dim DecLat As Decimal
        Dim DecLon As Decimal
    End Structure

#End Region

#Region "Variables"

    Private mCourse As Decimal
    Private mDistance As Decimal

#End Region

End Class
