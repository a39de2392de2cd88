' Builds the parameter summaries for the radar and AIS port labels, and normalises the two
' position text boxes. When a port label changes, its handler writes either the first UDP settings
' row or the matching serial port's settings into a parameters label. When that label ends up
' non-empty, the handler opens the port by its index in BridgeUtilities.PortCollection. The
' position handlers rewrite the typed text into a fixed layout and convert it to a decimal. They
' then either reformat the box from that decimal or, while logging is enabled and no update is in
' progress, show a warning tooltip instead.
Imports System.Text
Imports System.IO.Ports
Imports AisInstrumentData

Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

#Region "Private Declarations"

#End Region

#Region "Port Controls events"

    ''' <summary>
    ''' Handles a change of the radar port label; one localized value means no port is chosen and
    ''' the handler returns at once.
    ''' </summary>
    Private Sub BuildPortReport(sender As Object, e As EventArgs)
        Dim row As dsSettings.dtUDPsettingsRow
        Dim report As StringBuilder
        Dim port As SerialPort
        Dim portIndex As Integer
        Dim portReport As StringBuilder

        If GetControlText(GetRadarPortLabel(Me)) = Localization.ColumnNames.GetString(7682) Then
            Exit Sub
        End If

        If GetControlText(GetRadarPortLabel(Me)) = Localization.ColumnNames.GetString(8230) Then
            ' The UDP choice always reads row 0 of the settings table, so that table must hold at
            ' least one row here.
            row = CType(BridgeUtilities.UdpSettingsTable.Rows(0), dsSettings.dtUDPsettingsRow)
            report = New StringBuilder()
            AppendText(report, GetRowDescription(row))
            AppendText(report, Localization.ColumnNames.GetString(8240))
            AppendText(report, GetRowAddress(row))
            AppendText(report, Localization.ColumnNames.GetString(8240))
            AppendText(report, GetRowPort(row))
            ' The early exit below skips OpenPort, so the UDP branch only fills the label.
            SetLabelText(GetRadarPortParametersLabel(Me), report.ToString())
            Exit Sub
        End If

        ' Starting at -1 and incrementing before the comparison gives the first port index 0; a
        ' match on the third port stores ReportId = 2.
        portIndex = -1
        SetLabelText(GetRadarPortParametersLabel(Me), String.Empty)
        For Each port In BridgeUtilities.PortCollection
            portIndex += 1
            ' Every port is compared without breaking out of the loop, so if two ports share a
            ' name, the last one's index and settings remain.
            If port.PortName = GetControlText(GetRadarPortLabel(Me)) Then
                ReportId = portIndex
                portReport = New StringBuilder()
                AppendText(portReport, GetBaudRate(port).ToString())
                AppendText(portReport, Localization.ColumnNames.GetString(8240))
                AppendText(portReport, GetParity(port).ToString())
                AppendText(portReport, Localization.ColumnNames.GetString(8240))
                AppendText(portReport, GetDataBits(port).ToString())
                AppendText(portReport, Localization.ColumnNames.GetString(8240))
                AppendText(portReport, GetStopBits(port).ToString())
                SetLabelText(GetRadarPortParametersLabel(Me), portReport.ToString())
            End If
        Next

        ' The label is cleared before the loop. If no port matches, it stays empty and no port
        ' selection is reported.
        If GetControlText(GetRadarPortParametersLabel(Me)) <> String.Empty Then
            OpenPort(ReportId, Localization.ColumnNames.GetString(7998))
        Else
            ' Only the radar handler resets these flags when no port matched.
            IsRecording = False
            IsVerbose = False
        End If

    End Sub

    ''' <summary>
    ''' Mirrors BuildPortReport for the AIS port label, storing the matched index in _nameTagIndex
    ''' and opening the port with a different localized argument.
    ''' </summary>
    Private Sub CollectPortData(sender As Object, e As EventArgs)
        Dim row As dsSettings.dtUDPsettingsRow
        Dim report As StringBuilder
        Dim port As SerialPort
        Dim portIndex As Integer
        Dim portReport As StringBuilder

        If GetControlText(GetAisPortLabel(Me)) = Localization.ColumnNames.GetString(7610) Then
            Exit Sub
        End If

        If GetControlText(GetAisPortLabel(Me)) = Localization.ColumnNames.GetString(8230) Then
            row = CType(BridgeUtilities.UdpSettingsTable.Rows(0), dsSettings.dtUDPsettingsRow)
            report = New StringBuilder()
            AppendText(report, GetRowDescription(row))
            AppendText(report, Localization.ColumnNames.GetString(8240))
            AppendText(report, GetRowAddress(row))
            AppendText(report, Localization.ColumnNames.GetString(8240))
            AppendText(report, GetRowPort(row))
            SetLabelText(GetAisPortParametersLabel(Me), report.ToString())
            Exit Sub
        End If

        portIndex = -1
        SetLabelText(GetAisPortParametersLabel(Me), String.Empty)
        For Each port In BridgeUtilities.PortCollection
            portIndex += 1
            If port.PortName = GetControlText(GetAisPortLabel(Me)) Then
                _nameTagIndex = portIndex
                portReport = New StringBuilder()
                AppendText(portReport, GetBaudRate(port).ToString())
                AppendText(portReport, Localization.ColumnNames.GetString(8240))
                AppendText(portReport, GetParity(port).ToString())
                AppendText(portReport, Localization.ColumnNames.GetString(8240))
                AppendText(portReport, GetDataBits(port).ToString())
                AppendText(portReport, Localization.ColumnNames.GetString(8240))
                AppendText(portReport, GetStopBits(port).ToString())
                SetLabelText(GetAisPortParametersLabel(Me), portReport.ToString())
            End If
        Next

        ' Unlike the radar handler, an unmatched AIS port leaves IsRecording and IsVerbose
        ' unchanged.
        If GetControlText(GetAisPortParametersLabel(Me)) <> String.Empty Then
            OpenPort(_nameTagIndex, Localization.ColumnNames.GetString(7988))
        End If

    End Sub

#End Region

#Region "Value Controls events"

    ''' <summary>
    ''' Replace with start 1 and count -1 swaps every occurrence of the first localized string for
    ''' the second, using a case-sensitive binary comparison.
    ''' </summary>
    Private Sub ParseTotalField(sender As Object, e As EventArgs)
        Dim value As Decimal
        Dim text As String

        text = Replace(GetTextBoxText(GetTotalTextBox(Me)), Localization.ColumnNames.GetString(8246), Localization.ColumnNames.GetString(8184), 1, -1, CompareMethod.Binary)
        ' The Mid statement overwrites single characters in place, restoring the first string at
        ' fixed 1-based positions 4 and 14 before parsing.
        Mid(text, 4, 1) = Localization.ColumnNames.GetString(8246)
        Mid(text, 14, 1) = Localization.ColumnNames.GetString(8246)
        value = LatitudeToDecimal(text)

        ' The parsed value is only used in the Else branch; while logging runs, the typed text is
        ' kept and the user is warned instead.
        If BridgeUtilities.IsLoggingEnabled And Not _isUpdating Then
            SetToolTipTitle(InvokeVesselSetup(Me), Localization.ColumnNames.GetString(8252))
            ' The tooltip shows for 5000 ms on the text box, which then takes focus so the user
            ' stays on the field.
            ShowToolTip(InvokeVesselSetup(Me), Localization.ColumnNames.GetString(8300), GetTotalTextBox(Me), 5000)
            FocusControl(GetTotalTextBox(Me))
            ' Clearing the title afterwards keeps it from carrying over to other tooltips shown by
            ' the same object.
            SetToolTipTitle(InvokeVesselSetup(Me), "")
        Else
            SetControlText(GetTotalTextBox(Me), DecimalToLatitude(value))
        End If

    End Sub

    Private Sub ParseAmountField(sender As Object, e As EventArgs)
        Dim value As Decimal
        Dim text As String

        text = Replace(GetTextBoxText(GetAmountTextBox(Me)), Localization.ColumnNames.GetString(8246), Localization.ColumnNames.GetString(8184), 1, -1, CompareMethod.Binary)
        ' The fixed positions sit one character further right than in ParseTotalField.
        Mid(text, 5, 1) = Localization.ColumnNames.GetString(8246)
        Mid(text, 15, 1) = Localization.ColumnNames.GetString(8246)
        value = LongitudeToDecimal(text)

        If BridgeUtilities.IsLoggingEnabled And Not _isUpdating Then
            SetToolTipTitle(InvokeVesselSetup(Me), Localization.ColumnNames.GetString(8252))
            ShowToolTip(InvokeVesselSetup(Me), Localization.ColumnNames.GetString(8404), GetAmountTextBox(Me), 5000)
            FocusControl(GetAmountTextBox(Me))
            SetToolTipTitle(InvokeVesselSetup(Me), "")
        Else
            SetControlText(GetAmountTextBox(Me), DecimalToLongitude(value))
        End If

    End Sub

    ''' <summary>
    ''' Moves the caret to the first character of the total box.
    ''' </summary>
    Private Sub ClearPrimaryControl(sender As Object, e As EventArgs)
        SetSelectionStart(GetTotalTextBox(Me), 0)
    End Sub

    Private Sub ClearSecondaryControl(sender As Object, e As EventArgs)
        SetSelectionStart(GetAmountTextBox(Me), 0)
    End Sub

    ''' <summary>
    ''' Suppressing the key press keeps a space from ever reaching the text box, so the
    ''' fixed-position layout is not shifted by spaces.
    ''' </summary>
    Private Sub HandleSpaceKeyDown(sender As Object, e As KeyEventArgs)
        If GetKeyCode(e) = Keys.Space Then
            SetSuppressKeyPress(e, True)
        End If
    End Sub

#End Region

End Class
