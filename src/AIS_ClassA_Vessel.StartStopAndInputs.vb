' Runs the vessel document's start/stop cycle and the input handling around it. HandlePortRead
' turns the name in PortUsed into a settings summary in cbSerialPorts and records the port's
' position in _selectedPortIndex. btnStart_Click later passes that position to ClaimPort, and
' btnStop_Click passes it to ReleasePort. btnStart_Click starts its timers only after the claim
' succeeds, and btnStop_Click stops all four. Two label handlers rebuild the text as a Decimal,
' then either write it back or show a tooltip while logging is on and closing isn't confirmed.
Imports AisInstrumentData

Partial Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Zero-based position of the chosen port in BridgeUtilities.PortCollection, or 9999 when
    ''' btnStart_Click runs with the entry-8230 text in PortUsed.
    ''' </summary>
    Private _selectedPortIndex As Integer

    Private Sub HandlePortRead(ByVal e As Object, ByVal o As System.EventArgs)
        ' Nothing happens for the entry-7610 text, the entry-8230 text takes the UDP branch, and
        ' any other text is matched against serial port names.
        If PortUsed.Text <> Localization.ColumnNames.GetString(7610) Then
            If PortUsed.Text <> Localization.ColumnNames.GetString(8230) Then
                Dim portIndex As Integer = -1
                Dim portText As System.Text.StringBuilder
                ' portIndex counts every port visited, so if several ports match, the last one
                ' wins. For 9600 baud, 8 data bits, Parity.None and StopBits.One, the box shows
                ' 9600, 8, None and One joined by the entry-8240 text.
                For Each port As System.IO.Ports.SerialPort In BridgeUtilities.PortCollection
                    portIndex += 1
                    If port.PortName = PortUsed.Text Then
                        _selectedPortIndex = portIndex
                        portText = New System.Text.StringBuilder()
                        portText.Append(port.BaudRate.ToString)
                        portText.Append(Localization.ColumnNames.GetString(8240))
                        portText.Append(port.DataBits.ToString)
                        portText.Append(Localization.ColumnNames.GetString(8240))
                        portText.Append(port.Parity.ToString)
                        portText.Append(Localization.ColumnNames.GetString(8240))
                        portText.Append(port.StopBits.ToString)
                        cbSerialPorts.Text = portText.ToString
                    End If
                Next

                ' The claim runs whenever the box holds text, whether or not this loop wrote it.
                If cbSerialPorts.Text <> String.Empty Then
                    ClaimPort(_selectedPortIndex, Localization.ColumnNames.GetString(7988))
                End If
            Else
                ' Only the first settings row is read, and an empty table makes Rows(0) throw.
                Dim settingsRow As dsSettings.dtUDPsettingsRow = CType(BridgeUtilities.UdpSettingsTable.Rows(0), dsSettings.dtUDPsettingsRow)
                Dim udpText As New System.Text.StringBuilder()
                udpText.Append(settingsRow.tbIPaddress)
                udpText.Append(Localization.ColumnNames.GetString(8240))
                udpText.Append(settingsRow.tbLocalPort)
                udpText.Append(Localization.ColumnNames.GetString(8240))
                udpText.Append(settingsRow.tbRemotePort)
                cbSerialPorts.Text = udpText.ToString
            End If
        End If
    End Sub

    Private Sub OnRefreshTick2(ByVal e As Object, ByVal o As System.EventArgs)
        ' First every entry-8246 substring is replaced. Then the single characters at 1-based
        ' positions 4 and 14 are overwritten with the entry-8246 text. CDec throws if the result
        ' isn't numeric.
        Dim entry As String = Replace(lblPosRate.Text, Localization.ColumnNames.GetString(8246), Localization.ColumnNames.GetString(8184))
        Mid(entry, 4, 1) = Localization.ColumnNames.GetString(8246)
        Mid(entry, 14, 1) = Localization.ColumnNames.GetString(8246)
        Dim value As Decimal = CDec(entry)

        ' And evaluates both operands. While the condition holds, the label keeps its text and the
        ' tooltip stays up for 5000 ms.
        If BridgeUtilities.IsLoggingEnabled And Not _closeConfirmed Then
            ToolTip1.ToolTipTitle = Localization.ColumnNames.GetString(8252)
            ToolTip1.Show(Localization.ColumnNames.GetString(8300), lblPosRate, 5000)
            lblPosRate.Focus()
            ' Clearing the title after Show means later tooltips from ToolTip1 start without one.
            ToolTip1.ToolTipTitle = ""
        Else
            lblPosRate.Text = CStr(value)
        End If
    End Sub

    Private Sub OnStatusRefresh(ByVal e As Object, ByVal o As System.EventArgs)
        ' Same rebuild as OnRefreshTick2, but it overwrites positions 5 and 15 of lblBoW's text.
        Dim entry As String = Replace(lblBoW.Text, Localization.ColumnNames.GetString(8246), Localization.ColumnNames.GetString(8184))
        Mid(entry, 5, 1) = Localization.ColumnNames.GetString(8246)
        Mid(entry, 15, 1) = Localization.ColumnNames.GetString(8246)
        Dim value As Decimal = CDec(entry)

        If BridgeUtilities.IsLoggingEnabled And Not _closeConfirmed Then
            ToolTip1.ToolTipTitle = Localization.ColumnNames.GetString(8252)
            ToolTip1.Show(Localization.ColumnNames.GetString(8404), lblBoW, 5000)
            lblBoW.Focus()
            ToolTip1.ToolTipTitle = ""
        Else
            lblBoW.Text = CStr(value)
        End If
    End Sub

    Private Sub OnPrimaryTimerStop(ByVal e As Object, ByVal o As System.EventArgs)
        lblPosRate.SelectionStart = 0
    End Sub

    Private Sub OnSecondaryTimerStop(ByVal e As Object, ByVal o As System.EventArgs)
        lblBoW.SelectionStart = 0
    End Sub

    Private Sub OnSpaceKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Suppressing the key press keeps the space out of the control's text.
        If e.KeyCode = Keys.Space Then e.SuppressKeyPress = True
    End Sub

    Public Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Start is disabled at once so a second click can't begin another run, and each early exit
        ' below re-enables it.
        dtLblCur.Enabled = True
        btnStart.Enabled = False

        If PortUsed.Text = "" Then
            ToolTip1.ToolTipTitle = Localization.ColumnNames.GetString(8514)
            ToolTip1.Show(Localization.ColumnNames.GetString(8558), PortUsed, 5000)
            dtLblCur.Enabled = False
            btnStart.Enabled = True
            ToolTip1.ToolTipTitle = ""
            Exit Sub
        End If

        My.Forms.frmMain.ssStatus.Text = Localization.ColumnNames.GetString(8610) & PortUsed.Text & Localization.ColumnNames.GetString(8640)
        ' Lets the status bar repaint before the claim runs on the UI thread.
        Application.DoEvents()

        If PortUsed.Text <> Localization.ColumnNames.GetString(8230) Then
            ' If the claim fails, the button states and status text are restored and no timer
            ' starts.
            If ClaimPort(_selectedPortIndex, Localization.ColumnNames.GetString(7988)) = False Then
                dtLblCur.Enabled = False
                btnStart.Enabled = True
                My.Forms.frmMain.ssStatus.Text = ""
                Exit Sub
            End If
        Else
            _selectedPortIndex = 9999
        End If

        intArrTimeCode = _selectedPortIndex
        _lastPositionUpdate2 = DateTime.Now
        My.Forms.frmMain.ssStatus.Text = ""

        tmrPositionUpdate.Interval = CInt(PositionUpdateTimerInterval)
        tmrPositionUpdate.Start()

        ' The message intervals are set in seconds; timer intervals are in milliseconds.
        autopostimer.Interval = CInt(tbIntervalMessage1.Value * 1000)
        autopostimer.Start()

        tmrStatus.Interval = CInt(tbIntervalMessage5.Value * 1000)
        tmrStatus.Start()

        ' The port-read timer ticks once per second and starts only when connected or reading; the
        ' other three timers always start.
        If IsConnected Or IsReading Then
            tmrPortRead.Interval = 1000
            tmrPortRead.Start()
        End If
    End Sub

    Public Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        tmrPositionUpdate.Stop()
        autopostimer.Stop()
        tmrStatus.Stop()
        tmrPortRead.Stop()
        dtLblCur.Enabled = False
        btnStart.Enabled = True
        ' The timers are stopped first, then both _selectedPortIndex and ReadCount are released
        ' under VesselKey.
        ReleasePort(_selectedPortIndex, VesselKey)
        ReleasePort(ReadCount, VesselKey)
    End Sub

    Private Sub OnDocumentActivated(ByVal e As Object, ByVal o As System.EventArgs)
        Me.Activate()
    End Sub

    Private Sub OnOpenWindowRequested(ByVal e As Object, ByVal o As System.EventArgs)
        Me.Open(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub OnCloseRequested(ByVal e As Object, ByVal o As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Has no body, so any event wired to it has no effect.
    ''' </summary>
    Private Sub OnNoOpEvent(ByVal e As Object, ByVal o As System.EventArgs)
    End Sub
End Class
