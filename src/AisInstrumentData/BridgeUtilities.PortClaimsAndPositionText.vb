Imports AISTargetsCreator
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Net

' The members of BridgeUtilities that its other pieces and the windows call and no piece held.
Namespace Global.AisInstrumentData
Partial Module BridgeUtilities

#Region "Send path"

    ''' <summary>
    ''' Writes the serial send queue (PendingLines) to the ports; RunPortWorker creates it.
    ''' </summary>
    Friend PortWorker As BackgroundWorker
    ''' <summary>
    ''' Started by RunPortLoop when a sentence is queued; each tick runs PortWorker while lines wait.
    ''' </summary>
    Friend WithEvents ActivityTimer As System.Windows.Forms.Timer

    Private Sub OnActivityTimerTick(ByVal sender As Object, ByVal e As EventArgs) Handles ActivityTimer.Tick
        If PortWorker Is Nothing Then RunPortWorker()
        If Not PortWorker.IsBusy AndAlso PendingLines.Count > 0 Then
            PortWorker.RunWorkerAsync()
        End If
    End Sub

    Friend Function GetActivityTimer() As System.Windows.Forms.Timer
        If ActivityTimer Is Nothing Then
            ActivityTimer = New System.Windows.Forms.Timer()
            ActivityTimer.Interval = TimerInterval
        End If
        Return ActivityTimer
    End Function

    Friend Function IsTimerRunning(ByVal timer As System.Windows.Forms.Timer) As Boolean
        Return timer.Enabled
    End Function

    Friend Sub SetTimerEnabled(ByVal timer As System.Windows.Forms.Timer, ByVal enabled As Boolean)
        timer.Enabled = enabled
    End Sub

    Friend Sub StartTimer(ByVal timer As System.Windows.Forms.Timer)
        timer.Start()
    End Sub

    ''' <summary>
    ''' The main window, found by its Name as RunPortLoop finds it.
    ''' </summary>
    Friend Function GetMainFormInstance() As AISTargetsCreator.frmMain
        Return CType(My.Application.OpenForms(ResourceStrings.StringTable.GetString(28142)), AISTargetsCreator.frmMain)
    End Function

    Friend Function GetStatusStrip(ByVal form As AISTargetsCreator.frmMain) As StatusStrip
        Return form.StatusStrip1
    End Function

    ''' <summary>The caption beside the send-buffer count.</summary>
    Friend Function GetConnectionLabel(ByVal strip As StatusStrip) As ToolStripStatusLabel
        Return CType(strip.FindForm(), AISTargetsCreator.frmMain).statusSendBufferText
    End Function

    ''' <summary>The caption beside the byte count.</summary>
    Friend Function GetActivityLabel(ByVal strip As StatusStrip) As ToolStripStatusLabel
        Return CType(strip.FindForm(), AISTargetsCreator.frmMain).statusBytesText
    End Function

    Friend Sub SetLabelText(ByVal label As ToolStripItem, ByVal text As String)
        label.Text = text
    End Sub

    ''' <summary>The colour sent sentences are traced in.</summary>
    Friend Function GetTraceStyle() As Color
        Return Color.Black
    End Function

    Friend Function GetCurrentPort() As SerialPort
        Return CurrentPort
    End Function

    Friend Sub SetCurrentPort(ByVal port As Object)
        CurrentPort = CType(port, SerialPort)
    End Sub

    Friend Sub SetWorker(ByVal target As Object)
        Worker = CType(target, BackgroundWorker)
    End Sub

    ''' <summary>
    ''' Claims serial port portIndex for owner (a document's name): opens it when it is closed and
    ''' adds the owner to the port's user list (DataSource). False when the port cannot be opened.
    ''' </summary>
    Friend Function OpenPort(ByVal portIndex As Integer, ByVal owner As Object) As Boolean
        Dim port As SerialPort = CType(GetListItem(PortCollection, portIndex), SerialPort)
        Try
            If Not IsPortOpen(port) Then OpenPort(port)
        Catch ex As Exception
            Return False
        End Try
        Dim users As ArrayList = CType(GetTableValue(DataSource, port.PortName), ArrayList)
        If users Is Nothing Then
            users = New ArrayList()
            SetTableValue(DataSource, port.PortName, users)
        End If
        If Not users.Contains(owner) Then users.Add(owner)
        Return True
    End Function

    ''' <summary>
    ''' Releases serial port portIndex for owner: the owner leaves the port's user list, and the port
    ''' is closed when no user is left.
    ''' </summary>
    Friend Sub ClosePort(ByVal portIndex As Integer, ByVal owner As Object)
        Dim port As SerialPort = CType(GetListItem(PortCollection, portIndex), SerialPort)
        Dim users As ArrayList = CType(GetTableValue(DataSource, port.PortName), ArrayList)
        If users IsNot Nothing Then users.Remove(owner)
        If (users Is Nothing OrElse users.Count = 0) AndAlso IsPortOpen(port) Then ClosePort(port)
    End Sub

#End Region

#Region "Ports and settings"

    ''' <summary>The communication settings document's refresh: this machine's serial ports.</summary>
    Public Sub RefreshPortList()
        ListSerialPorts()
    End Sub

    ''' <summary>The ports' settings into the communication settings rows.</summary>
    Public Sub SaveCommSettings()
        FillCommSettingsRows()
    End Sub

    ''' <summary>The index of the serial port the targets are sent through.</summary>
    Friend SelectedPortIndex As Integer

    ''' <summary>The selected port, as stored in the generic communication settings row.</summary>
    Friend ReadOnly Property CurrentPortSetting As Integer
        Get
            Return SelectedPortIndex
        End Get
    End Property

    ''' <summary>The routes table (dtRoute) of the targets data set: SecondaryTargetTable.</summary>
    Friend ReadOnly Property RouteTable As Object
        Get
            Return SecondaryTargetTable
        End Get
    End Property

    Friend ReadOnly Property RoutesTable As Object
        Get
            Return RouteTable
        End Get
    End Property

    Public Function IsValidIpAddress(ByVal text As Object) As Boolean
        Dim address As IPAddress = Nothing
        Return IPAddress.TryParse(CStr(text), address)
    End Function

    ''' <summary>
    ''' After a settings file could not be read: one empty state row, as the defaults have.
    ''' </summary>
    Friend Sub setDefaultAISStates()
        Dim stateRow As AISTargetsCreator.dsSettings.dtStateSettingsRow
        StateSettingsTable.Rows.Clear()
        stateRow = StateSettingsTable.NewRow()
        stateRow.strAppsToRestore = ""
        StateSettingsTable.Rows.Add(stateRow)
    End Sub

#End Region

#Region "Positions"

    ''' <summary>
    ''' Latitude text as FormatLatitude writes it, back to minutes (south negative).
    ''' </summary>
    Public Function LatitudeToDecimal(ByVal value As Object) As Decimal
        Return PositionTextToMinutes(CStr(value), ResourceStrings.StringTable.GetString(18096))
    End Function

    ''' <summary>
    ''' Longitude text as FormatLongitude writes it, back to minutes (west negative).
    ''' </summary>
    Public Function LongitudeToDecimal(ByVal value As Object) As Decimal
        Return PositionTextToMinutes(CStr(value), ResourceStrings.StringTable.GetString(17410))
    End Function

    Private Function PositionTextToMinutes(ByVal text As String, ByVal negativeHemisphere As String) As Decimal
        Dim degreeMark As String = ResourceStrings.StringTable.GetString(28202)
        Dim minuteMark As String = ResourceStrings.StringTable.GetString(28230)
        Dim degreeEnd As Integer = InStr(text, degreeMark)
        Dim minuteEnd As Integer = InStr(degreeEnd + 1, text, minuteMark)
        Dim result As Decimal
        If degreeEnd = 0 OrElse minuteEnd = 0 Then Return CDec(Val(text))
        result = CDec(Val(Left(text, degreeEnd - 1))) * 60 + CDec(Val(Mid(text, degreeEnd + Len(degreeMark), minuteEnd - degreeEnd - Len(degreeMark))))
        If Trim(Mid(text, minuteEnd + Len(minuteMark))) = negativeHemisphere Then result = -result
        Return result
    End Function

    Public Function DecimalToLatitude(ByVal value As Decimal) As String
        Return FormatLatitude(value)
    End Function

    Public Function DecimalToLongitude(ByVal value As Decimal) As String
        Return FormatLongitude(value)
    End Function

    ''' <summary>A random start position around (latitude, longitude), within range.</summary>
    Public Function BuildDecimalRange(ByVal latitude As Decimal, ByVal longitude As Decimal, ByVal range As Decimal) As DecimalPair
        Return CalculateDestinationPoint(latitude, longitude, range)
    End Function

#End Region

End Module
End Namespace
