''' <summary>
''' Computes the closest point of approach between own ship and a target. CalcCPA turns the target's
''' range and bearing into a relative position and the two ships' motions into a relative velocity.
''' It then projects the position onto the velocity to get the miss distance and the time, in
''' minutes, until it occurs.
''' </summary>
Public Class CpaCalculator

    Public Structure CPA_Dist_and_Time
        Dim Distance As Double
        Dim Minutes As Double
    End Structure

    ''' <summary>
    ''' Speeds are per hour and angles are in degrees. The result is a CPA_Dist_and_Time boxed as
    ''' Object, so callers must cast it to read it.
    ''' </summary>
    Public Function CalcCPA(ByVal SpeedOwnShip As Double, ByVal CourseOwnShip As Double, ByVal SpeedTarget As Double, ByVal CourseTarget As Double, ByVal RangeTarget As Double, ByVal BearingTarget As Double) As Object

        Dim radian As Double
        Dim c1 As Double
        Dim c2 As Double
        Dim v As Double
        Dim vx As Double
        Dim vy As Double
        Dim a1 As Double
        Dim b1 As Double
        Dim dcpa2 As Double
        Dim tcpa As Double
        Dim tcpaZero As Double

        Dim result As New CpaCalculator.CPA_Dist_and_Time

        radian = 0.017453292519943295

        a1 = RangeTarget * Math.Cos(radian * BearingTarget)
        b1 = RangeTarget * Math.Sin(radian * BearingTarget)

        ' This is the target's velocity minus own ship's velocity, which is the target's motion as
        ' seen from own ship.
        vx = (SpeedTarget * Math.Cos(radian * CourseTarget) - (SpeedOwnShip * Math.Cos(radian * CourseOwnShip)))
        vy = (SpeedTarget * Math.Sin(radian * CourseTarget) - (SpeedOwnShip * Math.Sin(radian * CourseOwnShip)))

        c1 = a1 * vx + b1 * vy
        v = vx * vx + vy * vy
        c2 = 2 * c1

        ' No relative motion: the range stays as it is now.
        If v = 0 Then
            result.Distance = RangeTarget
            result.Minutes = 0.0
            Return result
        End If

        ' Squared miss distance is range squared minus the squared closing component. A zero v
        ' has already returned above.
        dcpa2 = RangeTarget * RangeTarget - (c2 * c2 / (4 * v))

        If dcpa2 <= 0 Then

            ' Example: a stationary target dead ahead at range 10, with own ship heading 0 at
            ' speed 10, gives vx -10, c2 -200 and v 100. That makes the distance 0 and the time 60
            ' minutes.
            tcpaZero = (60 * (-c2 / (2 * v)))

            result.Distance = 0.0
            result.Minutes = tcpaZero

            Return result

        Else

            dcpa2 = Math.Sqrt(dcpa2)

            ' A negative result means the closest approach has already passed.
            tcpa = (60 * (-c2 / (2 * v)))

            result.Distance = dcpa2
            result.Minutes = tcpa

            Return result

        End If

    End Function

End Class
