' Generates random one-hour destination positions and runs a background worker that drains a queue
' of pending serial-port writes. CalculateDestinationPoint stands alone: it picks a random course
' and speed and moves a position given in minutes of arc. RunPortWorker must run first to create
' PortWorker and attach its handlers. ProcessPortQueue then consumes PendingLines on the worker
' thread, while OnWorkProgress shows the remaining count and LastSeenTicks in the main form's
' status fields. The queue, the worker and the counter are shared module state.
Imports AISTargetsCreator
Imports System.ComponentModel
Imports System.IO.Ports

Namespace Global.AisInstrumentData
Partial Module BridgeUtilities

#Region " CalculateDestinationPoint.CalculateDestinationPoint "
    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Public Function CalculateDestinationPoint(ByVal fi_Latitude As Decimal, ByVal fi_Longitude As Decimal, ByVal as_MaxSpeed As Decimal) _
                    As DecimalPair
        Dim dlt1, mins1 As Double
        Dim dlt3, mins3 As Double

        Dim d As Double
        Dim dt As Double
        Dim lonOffset As Long

        Dim lat_d, lat_rad As Double
        Dim lat_rad2, latd2, latm2 As Double
        Dim lon_d, lon_rad As Double
        Dim lon_rad2 As Double
        Dim degPart, minPart As Double

        Dim distance As Double
        Dim course As Double
        Dim rad_course As Double

        Dim RAD As Double

        Dim Result As DecimalPair

        Randomize()
        ' Rnd lies in [0,1), so the course is a whole degree from 0 to 359 and the speed a whole
        ' number from 0 up to below as_MaxSpeed.
        Dim rndCourse As Decimal = CDec(Int(360 * Rnd() + 0))
        Randomize()
        Dim rndSpeed As Decimal = CDec(Int(CSng(as_MaxSpeed) * Rnd() + 0))

        ' Inputs are minutes of arc, so 3000 splits into 50 degrees and 0 minutes; lat_rad holds
        ' decimal degrees until it is divided by RAD.
        dlt1 = CDbl(Math.Truncate(fi_Latitude / 60 / 1))
        mins1 = CDbl((fi_Latitude / 1) Mod 60)

        d = (dlt1 * 60 + mins1) * 1
        mins1 = mins1 + ((CDbl(fi_Latitude) - d) / 1)

        lat_d = mins1 / 60
        lat_rad = dlt1 + lat_d

        'Calculate Lon
        dlt3 = CDbl(Math.Truncate(fi_Longitude / 60 / 1))
        mins3 = CDbl((fi_Longitude / 1) Mod 60)

        d = (dlt3 * 60 + mins3) * 1
        mins3 = mins3 + ((CDbl(fi_Longitude) - d) / 1)

        lon_d = mins3 / 60
        lon_rad = dlt3 + lon_d

        dt = 3600 ' 1 hour
        ' dt cancels the 3600 divisor, so distance equals the speed, read as minutes of latitude
        ' covered in one hour.
        distance = CDbl(rndSpeed / 3600) * dt
        rad_course = CDbl(rndCourse)

        course = rad_course

        ' Due east or west keeps the latitude and divides the distance by cos(latitude); the
        ' Mercator branch would need tan(90°), which is unbounded.
        If course = 90 OrElse course = 270 Then
            fi_Latitude = CDec((dlt1 * 60 + mins1) * 1)
            RAD = 57.29577951
            lat_rad /= RAD ' Degree to Radian
            rad_course /= RAD

            'New Lon (lono)
            lon_rad2 = lon_rad - distance * Math.Sin(rad_course) / (60 * Math.Cos(lat_rad))
            degPart = Math.Truncate(lon_rad2)
            minPart = (lon_rad2 - degPart) * 60
            fi_Longitude = CDec((degPart * 60 + minPart) * 1)
        Else
            RAD = 57.29577951
            rad_course /= RAD ' Degree to Radian
            '
            ' New Lat (lato)
            lat_rad2 = distance * Math.Cos(rad_course) / 60 + lat_rad
            latd2 = 45 + lat_rad2 / 2
            latd2 /= RAD
            degPart = Math.Truncate(lat_rad2)
            minPart = (lat_rad2 - degPart) * 60
            fi_Latitude = CDec((degPart * 60 + minPart) * 1)
            ' latd2 and latm2 are 45 + lat/2 in radians; the log of their tangent ratio, times RAD
            ' and tan(course), gives the longitude change in degrees.
            latm2 = 45 + lat_rad / 2
            latm2 /= RAD

            'New Lon (lono)
            lon_rad2 = lon_rad - RAD * Math.Tan(rad_course) * Math.Log(Math.Tan(latd2) / Math.Tan(latm2))
            rad_course *= RAD

            ' A course of 180 keeps the input longitude exactly instead of taking any rounding
            ' residue from tan.
            If course = 180 OrElse course = 360 Then
                fi_Longitude = CDec((dlt3 * 60 + mins3) * 1)
            Else
                degPart = Math.Truncate(lon_rad2)
                minPart = (lon_rad2 - degPart) * 60
                fi_Longitude = CDec((degPart * 60 + minPart) * 1)
            End If
        End If

        ' ±10800 minutes is ±180°. Crossing it shifts the value by a full 21600, so 10830 becomes
        ' -10770.
        If fi_Longitude < -10800 Then
            lonOffset = 10800
            fi_Longitude = fi_Longitude + lonOffset + 10800
        End If

        If fi_Longitude > 10800 Then
            lonOffset = 10800
            fi_Longitude = fi_Longitude - lonOffset - 10800
        End If

        Result.FirstValue = fi_Latitude
        Result.SecondValue = fi_Longitude

        Return Result
    End Function
#End Region

    ''' <summary>
    ''' Each call replaces PortWorker with a fresh worker that supports progress and cancellation.
    ''' </summary>
    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Public Sub RunPortWorker()
        PortWorker = New BackgroundWorker()
        PortWorker.WorkerReportsProgress = True
        AddHandler PortWorker.DoWork, AddressOf ProcessPortQueue
        AddHandler PortWorker.ProgressChanged, AddressOf OnWorkProgress
        AddHandler PortWorker.RunWorkerCompleted, AddressOf OnWorkCompleted
        PortWorker.WorkerSupportsCancellation = True
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Sub ProcessPortQueue(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim pMsg As String
        Dim pPort As SerialPort
        Dim item As PortConnection

        pMsg = ""
        ' Setting Cancel marks every run as cancelled in the completion event, whatever happens to
        ' the queue.
        e.Cancel = True

        While (PendingLines.Count > 0)
            item = CType(PendingLines(0), PortConnection)

            ' Each item's PortName text is the payload written to its Port, with a one-second
            ' write timeout.
            pMsg = item.PortName
            pPort = item.Port

            Try
                pPort.WriteTimeout = 1000
                pPort.Write(pMsg)
                ' The counter falls by the number of characters sent. The reported progress is the
                ' pending count, which still includes the current item.
                LastSeenTicks = LastSeenTicks - Len(pMsg)
                PortWorker.ReportProgress(PendingLines.Count)
            Catch ex As Exception
                ' A failed write drops the whole queue, so the loop ends. Discarding the output
                ' buffer is best effort, and its own failure is ignored.
                PendingLines.Clear()

                Try
                    pPort.DiscardOutBuffer()
                Catch exx As Exception
                End Try

                pMsg = ex.Message & ""
            End Try

            ' This guard is needed because the catch block may already have emptied the queue.
            If (PendingLines.Count > 0) Then
                PendingLines.RemoveAt(0)
            End If
        End While

        ' The final report of 0 resets the send-buffer display once the queue is drained.
        PortWorker.ReportProgress(0)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Sub OnWorkProgress(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
        ' ProgressPercentage carries the pending item count, not a percentage.
        Dim cnt As Integer = e.ProgressPercentage

        GetStatusSendBuffer(GetMainFormInstance()).Text = CStr(cnt)
        GetStatusBytes(GetMainFormInstance()).Text = CStr(LastSeenTicks)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Sub OnWorkCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Public Sub StartWorker()
        Try
            ' This only requests cancellation. ProcessPortQueue never reads CancellationPending,
            ' so a running drain continues until the queue is empty. Any exception shows a blank
            ' message box.
            PortWorker.CancelAsync()
        Catch ex As Exception
            MessageBox.Show("", "")
        End Try
    End Sub

End Module
End Namespace
