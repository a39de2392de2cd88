' Holds module-wide state for a serial bridge: the serial ports found on the machine, typed
' settings, the instrument and target datasets, and running counters. ListSerialPorts must run
' first, because it rebuilds PortCollection and the DataSource map from the port names the system
' reports. FillCommSettingsRows then turns that collection into one CommSettingsTable row per
' port, and ConfigureAllPorts closes every open port in the same collection. The two event
' handlers are bound through the WithEvents field CurrentPort, so they follow whichever port was
' assigned to it last.
Imports AISTargetsCreator
Namespace Global.AisInstrumentData
Partial Module BridgeUtilities

    Public IsRunning As Boolean
    Public PendingLines As Object = New System.Collections.ArrayList
    Public LastSeenTicks As Long
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Public PortOpenFlag As Object = False
    ''' <summary>
    ''' PortCollection and DataSource are declared As Object, so calls such as Clear and Add are
    ''' resolved at run time. ListSerialPorts refills both together, and DataSource maps each port
    ''' name to its own list.
    ''' </summary>
    Friend PortCollection As Object = New System.Collections.ArrayList
    Friend DataSource As Object = New System.Collections.Hashtable
    Friend WithEvents CurrentPort As System.IO.Ports.SerialPort
    Friend GeneralCounter As Integer
    Friend LastCommand As Object
    Friend ReceiveBuffer As Object
    Friend ParityMode As Object
    ''' <summary>
    ''' Indexed by the numeric value of System.IO.Ports.Parity (None=0 through Space=4), so its five
    ''' entries must stay in that enum's order. AlternateItems is indexed the same way by StopBits
    ''' (None=0 through OnePointFive=3).
    ''' </summary>
    Friend Items As Object = New String() {ResourceStrings.StringTable.GetString(13440), ResourceStrings.StringTable.GetString(13452), ResourceStrings.StringTable.GetString(13462), ResourceStrings.StringTable.GetString(13474), ResourceStrings.StringTable.GetString(13486)}
    Friend AlternateItems As Object = New String() {ResourceStrings.StringTable.GetString(13440), ResourceStrings.StringTable.GetString(13520), ResourceStrings.StringTable.GetString(13558), ResourceStrings.StringTable.GetString(13530)}
    Friend SettingsDataSet As Object = New AISTargetsCreator.dsSettings
    ''' <summary>
    ''' Module fields initialize in textual order, so these table lookups depend on SettingsDataSet
    ''' being created on the line above; moving them above it would make initialization fail.
    ''' </summary>
    Friend StateSettingsTable As Object = SettingsDataSet.Tables(ResourceStrings.StringTable.GetString(25932))
    Friend CommSettingsTable As Object = SettingsDataSet.dtCommSettings
    Friend UdpSettingsTable As Object = SettingsDataSet.dtUDPsettings
    Friend GeneralSettingsTable As Object = SettingsDataSet.dtGeneralSettings
    Friend GenericCommSettingsTable As Object = SettingsDataSet.dtGenericCommSettings
    Friend SettingsOwner As Object = SettingsDataSet.Tables(ResourceStrings.StringTable.GetString(26112))
    Private _lastError As Object = ResourceStrings.StringTable.GetString(26150)
    Friend InstrumentsDataSet As Object = New AISTargetsCreator.dsInstruments
    Friend GpsTable As Object = InstrumentsDataSet.dtGPS
    Friend WeatherTable As Object = InstrumentsDataSet.dtWeather
    Friend HeadingTable As Object = InstrumentsDataSet.dtHeading
    Friend RadarTable As Object = InstrumentsDataSet.dtRadar
    Friend SounderTable As Object = InstrumentsDataSet.dtSounder
    Friend VelocityTable As Object = InstrumentsDataSet.dtVelocity
    Friend CustomTable As Object = InstrumentsDataSet.dtCustom
    Friend InstrumentTargetTable As Object = InstrumentsDataSet.dtTarget
    Friend OsdTable As Object = InstrumentsDataSet.dtOSD
    Friend TargetsDataSet As Object = New AISTargetsCreator.dsTargets
    Friend TargetsTable As Object = TargetsDataSet.dtTarget
    Friend SecondaryTargetTable As Object = TargetsDataSet.Tables(ResourceStrings.StringTable.GetString(26694))
    Friend ScenarioTable As Object = TargetsDataSet.dtScenario
    Private PortIndex As Integer = 0
    Private StopRequested As Boolean = False
    Friend DisplayFont As Object = New System.Drawing.Font(ResourceStrings.StringTable.GetString(26736), 9.0!, System.Drawing.FontStyle.Regular)
    Friend IsLoggingEnabled As Boolean
    Friend AppDataDirectory As Object = New System.IO.DirectoryInfo(System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData))
    Friend RecordQueue As Object = New System.Collections.ArrayList
    Friend IsDirty As Boolean = False
    Friend TotalDistance As Decimal = 0D
    Friend LastLatitude As Decimal = 0D
    Friend LastLongitude As Decimal = 0D
    Friend MaxSpeed As Decimal = 0D
    Friend Sequence As Integer = 0
    Friend FlowControlEnabled As Boolean = False
    Friend LogFilePath As Object = ResourceStrings.StringTable.GetString(26752)
    Friend DataDirectory As Object = ResourceStrings.StringTable.GetString(26808)
    Private _lastMessage As Object
    Private TimerInterval As Integer = 1002
    Private IsBusy As Boolean
    Friend IsListening As Boolean

    Public Sub ListSerialPorts()

        Dim sPorts() As String
        Dim i As Integer
        Dim PortSettings As System.Collections.ArrayList

        Application.DoEvents()
        PortCollection.Clear()
        DataSource.Clear()
        sPorts = System.IO.Ports.SerialPort.GetPortNames()

        ' With no ports found the loop does not run, which leaves both collections empty and
        ' CurrentPort unchanged.
        For i = 0 To sPorts.Length - 1
            ' Assigning the WithEvents field moves its handlers to each new port, so after the
            ' loop only the last port listed raises OnSerialError and OnDataReceived.
            CurrentPort = New System.IO.Ports.SerialPort(sPorts(i))
            ' -1 equals SerialPort.InfiniteTimeout, so reads on these ports wait until data
            ' arrives.
            CurrentPort.ReadTimeout = -1
            PortCollection.Add(CurrentPort)
            PortSettings = New System.Collections.ArrayList
            ' Hashtable.Add throws ArgumentException if a port name repeats, which would end the
            ' loop with the remaining ports unlisted.
            DataSource.Add(CurrentPort.PortName, PortSettings)
        Next

    End Sub

    Public Sub OnSerialError(ByVal sender As Object, ByVal e As Object) Handles CurrentPort.ErrorReceived

        ' EventType is read through late binding because e is typed Object.
        Dim SerialError As System.IO.Ports.SerialError = e.EventType
        ' No branch does any work, so each reported error ends here without changing state.
        Select Case SerialError
            Case System.IO.Ports.SerialError.RXOver, System.IO.Ports.SerialError.Overrun, CType(3, System.IO.Ports.SerialError), System.IO.Ports.SerialError.RXParity
                Exit Sub
        End Select

        If SerialError = System.IO.Ports.SerialError.Frame Then Exit Sub

    End Sub

    Public Sub OnDataReceived(ByVal sender As Object, ByVal e As Object) Handles CurrentPort.DataReceived

    End Sub

    Public Sub FillCommSettingsRows()

        CommSettingsTable.Rows.Clear()

        ' A freshly created SerialPort keeps the class defaults, so right after ListSerialPorts a
        ' row reads 9600 baud, 8 data bits, Items(0) for Parity.None and AlternateItems(1) for
        ' StopBits.One.
        For Each Port As System.IO.Ports.SerialPort In PortCollection
            ' Rows.Add fills columns by position, so this order must match CommSettingsTable's column
            ' order. Parity and StopBits go in as the names the grid shows (Items, AlternateItems).
            CommSettingsTable.Rows.Add(New Object() {Port.PortName, Port.BaudRate, Port.DataBits, Items(CInt(Port.Parity)), AlternateItems(CInt(Port.StopBits)), ResourceStrings.StringTable.GetString(14924)})
        Next

    End Sub

    Private Sub ConfigureAllPorts()

        ' StopRequested is set before any other work, so a later call returns at once, including a
        ' reentrant one made during DoEvents below.
        If StopRequested Then Exit Sub
        StopRequested = True

        ShowMessage(_lastError)
        PortOpenFlag = True
        RunSecondaryAction()
        ' DoEvents lets queued UI messages run before the ports are closed.
        Application.DoEvents()

        ' A port that fails does not stop the others; the first exception is raised after every
        ' port has been visited.
        Dim firstError As Exception = Nothing
        For Each Port As System.IO.Ports.SerialPort In PortCollection
            Try
                If Port.IsOpen Then
                    ' Timeouts are set to zero and both buffers are emptied before Close, so
                    ' unread input and unsent output are dropped rather than kept.
                    Port.ReadTimeout = 0
                    Port.WriteTimeout = 0
                    Port.DiscardInBuffer()
                    Port.DiscardOutBuffer()
                    Port.Close()
                End If
            Catch ex As Exception
                If firstError Is Nothing Then firstError = ex
            End Try
        Next
        ' The wrapper keeps the first failure as InnerException and reuses its message; failures
        ' on later ports are not reported.
        If firstError IsNot Nothing Then Throw New System.InvalidOperationException(firstError.Message, firstError)

    End Sub

End Module
End Namespace
