Imports System.IO.Ports
Imports System.Text
Imports AisInstrumentData

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub AppendPortDetails(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim UDPRow As dsSettings.dtUDPsettingsRow
        Dim returnstring As StringBuilder
        Dim saveport As SerialPort
        Dim i As Integer
        Dim portDetails As StringBuilder

        If lblSelectedPort.Text = ResourceStrings.StringTable.GetString(8230) Then
            UDPRow = CType(BridgeUtilities.SettingsBackupPath.Rows(0), dsSettings.dtUDPsettingsRow)
            returnstring = New StringBuilder
            returnstring.Append(UDPRow.UDPIPAddress)
            returnstring.Append(ResourceStrings.StringTable.GetString(8240))
            returnstring.Append(UDPRow.UDPIPPort)
            returnstring.Append(ResourceStrings.StringTable.GetString(8240))
            returnstring.Append(UDPRow.UDPPort)
            lblPortDetails.Text = returnstring.ToString
        Else
            ' Starting at -1 makes the first port index 0, so _itemCount is the zero-based
            ' position in PortCollection. If no name matches, _itemCount and the label keep their
            ' earlier values. With duplicate names, the last match wins.
            i = -1
            For Each saveport In BridgeUtilities.PortCollection
                i += 1
                If saveport.PortName = lblSelectedPort.Text Then
                    _itemCount = i
                    portDetails = New StringBuilder
                    portDetails.Append(saveport.BaudRate.ToString)
                    portDetails.Append(ResourceStrings.StringTable.GetString(8240))
                    portDetails.Append(saveport.DataBits.ToString)
                    portDetails.Append(ResourceStrings.StringTable.GetString(8240))
                    portDetails.Append(saveport.Parity.ToString)
                    portDetails.Append(ResourceStrings.StringTable.GetString(8240))
                    portDetails.Append(saveport.StopBits.ToString)
                    lblPortDetails.Text = portDetails.ToString
                End If
            Next
        End If
    End Sub

    Private Sub ProcessStatusMessage(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim element As Decimal
        Dim tmpString As String

        tmpString = Replace(DegreesInputBox12.Text, ResourceStrings.StringTable.GetString(8246), ResourceStrings.StringTable.GetString(8184))
        ' Mid writes exactly one character at a 1-based position and never changes the string's
        ' length.
        Mid(tmpString, 4, 1) = ResourceStrings.StringTable.GetString(8246)
        Mid(tmpString, 14, 1) = ResourceStrings.StringTable.GetString(8246)
        element = GetLatitudeDecimal(tmpString)

        ' The decimal conversion always runs, even when its result is discarded and the typed text
        ' is left in the box.
        If BridgeUtilities.IsLoggingEnabled And Not _isStopped Then
            ToolTip1.ToolTipTitle = ResourceStrings.StringTable.GetString(8252)
            ToolTip1.Show(ResourceStrings.StringTable.GetString(8300), DegreesInputBox12, 5000)
            DegreesInputBox12.Focus()
            ' The title is reset so that other uses of the shared ToolTip1 start without it.
            ToolTip1.ToolTipTitle = ""
        Else
            DegreesInputBox12.Text = CStr(element)
        End If
    End Sub

    Private Sub ClearSelection(ByVal sender As Object, ByVal e As System.EventArgs)
        DegreesInputBox12.SelectionStart = 0
    End Sub

    Private Sub ClearSecondarySelection(ByVal sender As Object, ByVal e As System.EventArgs)
        DegreesInputBox2.SelectionStart = 0
    End Sub

    Private Sub ProcessCourseMessage(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim element As Decimal
        Dim tmpString As String

        tmpString = Replace(DegreesInputBox2.Text, ResourceStrings.StringTable.GetString(8246), ResourceStrings.StringTable.GetString(8184))
        ' These positions are one further along than in the latitude handler.
        Mid(tmpString, 5, 1) = ResourceStrings.StringTable.GetString(8246)
        Mid(tmpString, 15, 1) = ResourceStrings.StringTable.GetString(8246)
        element = GetLongitudeDecimal(tmpString)

        If BridgeUtilities.IsLoggingEnabled And Not _isStopped Then
            ToolTip1.ToolTipTitle = ResourceStrings.StringTable.GetString(8252)
            ToolTip1.Show(ResourceStrings.StringTable.GetString(8404), DegreesInputBox2, 5000)
            DegreesInputBox2.Focus()
            ToolTip1.ToolTipTitle = ""
        Else
            DegreesInputBox2.Text = CStr(element)
        End If
    End Sub

    Private Sub SuppressSpaceKey_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Space Then
            ' SuppressKeyPress also stops the KeyPress event, so a space never reaches the box.
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub UpdateStatusLabel(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Any text other than 17410 becomes 17410, so an unexpected label value resets rather than
        ' toggles.
        If lblEastWest.Text = ResourceStrings.StringTable.GetString(17410) Then
            lblEastWest.Text = ResourceStrings.StringTable.GetString(18084)
        Else
            lblEastWest.Text = ResourceStrings.StringTable.GetString(17410)
        End If
    End Sub

    Private Sub LoadRoutes()
        Dim routeRows As dsTargets.dtRouteRow()
        ' With manual input or no route label, the position boxes are left untouched.
        If Not rbManualInput.Checked And lblScenarioRoute.Text <> "" Then
            Try
                Dim filter As String = ResourceStrings.StringTable.GetString(9416) & _pendingText & ResourceStrings.StringTable.GetString(9440)
                routeRows = CType(BridgeUtilities.RoutesTable.Select(filter), dsTargets.dtRouteRow())
                ' The start point is loaded only when the filter returns at least two rows. Even
                ' then, only the first row is used.
                If routeRows.Length >= 2 Then
                    DegreesInputBox12.Text = routeRows(0).Latitude
                    DegreesInputBox2.Text = routeRows(0).Longitude
                    txtLastSentence.Text = _lastSentence
                End If
            Catch ex As Exception
                MessageBox.Show(ResourceStrings.StringTable.GetString(20438) & ex.Message)
            End Try
        End If
    End Sub

    Private Sub UpdateTimerInterval(ByVal sender As Object, ByVal e As System.EventArgs)
        ' udPosUpdate is in seconds. For example, 2.5 becomes 2500 ms.
        PositionUpdateTimerInterval = CLng(udPosUpdate.Value * 1000)
        tmrPositionUpdate.Interval = CInt(PositionUpdateTimerInterval)
    End Sub

    Public Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The buttons are disabled before DoEvents runs below, so a queued second click cannot
        ' start output twice.
        btnStop.Enabled = True
        btnStart.Enabled = False
        GroupBox2.Enabled = False

        If Not rbManualInput.Checked And lblScenarioRoute.Text = "" Then
            LoadRoutes()
        End If

        If lblSelectedPort.Text <> "" Then
            My.Forms.MainWindow.tsslStatus.Text = ResourceStrings.StringTable.GetString(8610) & lblSelectedPort.Text & ResourceStrings.StringTable.GetString(8640)
            ' This lets the status bar repaint before the port open, which may take a while.
            Application.DoEvents()

            If lblSelectedPort.Text = ResourceStrings.StringTable.GetString(8230) Then
                ' 9999 marks network output in place of a PortCollection index.
                _itemCount = 9999
            Else
                If OpenSerialPort(_itemCount, TabText) = False Then
                    Exit Sub
                End If
            End If

            AppendPortDetails(lblSelectedPort, Nothing)
            _lastFixTime = Now
            My.Forms.MainWindow.tsslStatus.Text = ""
            tmrPositionUpdate.Interval = CInt(PositionUpdateTimerInterval)
            tmrPositionUpdate.Start()

            ' An interval of zero or less means a single shot. The position timer is stopped, one
            ' route step and one report run at once, and the buttons return to idle. For example,
            ' 3 seconds becomes 3000 ms.
            If CDbl(tbInterval.Value) > 0 Then
                tmrInterval.Interval = CInt(tbInterval.Value * 1000)
                tmrInterval.Start()
            Else
                tmrPositionUpdate.Stop()
                ProcessRouteRows(Nothing, Nothing)
                ComposeTargetReport(Nothing, Nothing)
                btnStart.Enabled = True
                btnStop.Enabled = False
            End If

            If CBool(_scenarioSettings.AltitudeSimulation) Then
                ' Altitude ticks once per second, independent of the position interval.
                tmrAltitude.Interval = 1000
                tmrAltitude.Start()
            End If
        Else
            ToolTip1.ToolTipTitle = ResourceStrings.StringTable.GetString(11382)
            ToolTip1.Show(ResourceStrings.StringTable.GetString(8558), lblSelectedPort, 5000)
            btnStop.Enabled = False
            btnStart.Enabled = True
            ToolTip1.ToolTipTitle = ""
        End If
    End Sub

End Class
