' Sets up the main form when it loads and reacts when a docked panel becomes active. The Load
' handler builds the window title and fills the serial port and comm settings. It loads the
' instrument tables and turns the general settings into symmetric ranges for the altitude,
' velocity and rudder controls. It then starts the port worker, checks for updates and opens the
' targets manager. The dock handler records the activated dock control and switches menu items and
' the editor toolbar by that control's name.
Imports System.IO.Ports
Imports TD.SandDock
Imports System.Media
Imports System.Reflection
Imports System.Text
Imports System.Xml.Serialization

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Form Controls"

#End Region

#Region "Methods"

    Private Sub InitializeFromSettings(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim version As String = Assembly.GetExecutingAssembly().GetName().Version.ToString()
        ' The title starts as a localized prefix plus the assembly version. Either branch below
        ' appends a path to it.
        Me.Text = Localization.ColumnNames.GetString(40484) & version
        If IsStateValid() Then
            ' If the registry value is absent, GetValue returns the Nothing default, and VB
            ' concatenation treats Nothing as an empty string.
            Dim registryValue As String = CStr(My.Computer.Registry.GetValue(Localization.ColumnNames.GetString(25704), Localization.ColumnNames.GetString(25814), Nothing))
            Me.Text = Me.Text & AisInstrumentData.BridgeUtilities.LogFilePath & registryValue
        Else
            Me.Text = Me.Text & AisInstrumentData.BridgeUtilities.DataDirectory
        End If

        ' The status text stays on screen through the four loading steps and is cleared
        ' afterwards.
        ssStatus.Text = Localization.ColumnNames.GetString(40416)
        ListSerialPorts()
        FillCommSettingsRows()
        LoadCommSettings()
        LoadInstrumentTables()
        ssStatus.Text = ""

        ' Reads only the first general settings row, so the table must hold at least one row or
        ' this line throws.
        Dim generalRow As dsSettings.dtGeneralSettingsRow = CType(AisInstrumentData.BridgeUtilities.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)

        ' A null setting falls back to 10000. The range is then mirrored around zero, so 10000
        ' gives -10000..10000, with trackbar steps of 100 and 1000.
        If generalRow.IsudCCMaxAltitudeNull() Then
            udAltitudeControl.Maximum = 10000
        Else
            udAltitudeControl.Maximum = CDec(generalRow.udCCMaxAltitude)
        End If
        ' Value is reset to 0 before Minimum is mirrored, which keeps the value inside the range
        ' and centres the control.
        udAltitudeControl.Value = 0
        udAltitudeControl.Minimum = udAltitudeControl.Maximum * -1
        ' The decimal limits are converted to Integer for the trackbar, so any fractional part of
        ' the setting is rounded away.
        tbrAltitudeControl.Maximum = CInt(udAltitudeControl.Maximum)
        tbrAltitudeControl.Minimum = CInt(udAltitudeControl.Minimum)
        tbrAltitudeControl.SmallChange = CInt(tbrAltitudeControl.Maximum / 100)
        tbrAltitudeControl.LargeChange = CInt(tbrAltitudeControl.Maximum / 10)

        If generalRow.IsudCCMaxVelocityNull() Then
            ' The default of 30 gives -30..30. SmallChange becomes CInt(0.3) = 0 and LargeChange
            ' becomes 3.
            udVelocityControl.Maximum = 30
        Else
            udVelocityControl.Maximum = CDec(generalRow.udCCMaxVelocity)
        End If
        udVelocityControl.Value = 0
        udVelocityControl.Minimum = udVelocityControl.Maximum * -1
        trbVelocityControl.Maximum = CInt(udVelocityControl.Maximum)
        trbVelocityControl.Minimum = CInt(udVelocityControl.Minimum)
        trbVelocityControl.SmallChange = CInt(trbVelocityControl.Maximum / 100)
        trbVelocityControl.LargeChange = CInt(trbVelocityControl.Maximum / 10)

        If generalRow.IsudCCMaxRudderNull() Then
            udRudderControl.Maximum = 30
        Else
            udRudderControl.Maximum = CDec(generalRow.udCCMaxRudder)
        End If
        udRudderControl.Value = 0
        udRudderControl.Minimum = udRudderControl.Maximum * -1
        trbRudder.Maximum = CInt(udRudderControl.Maximum)
        trbRudder.Minimum = CInt(udRudderControl.Minimum)
        trbRudder.SmallChange = CInt(trbRudder.Maximum / 100)
        trbRudder.LargeChange = CInt(trbRudder.Maximum / 10)

        ' rbNauticalMiles chooses between the two localized speed unit labels.
        If CBool(generalRow.rbNauticalMiles) Then
            lblSpeedUnits.Text = Localization.ColumnNames.GetString(37742)
        Else
            lblSpeedUnits.Text = Localization.ColumnNames.GetString(40540)
        End If

        ' A missing chkNewVersion value leaves _isEnabled False.
        If generalRow.IschkNewVersionNull() Then
            _isEnabled = False
        Else
            _isEnabled = CBool(generalRow.chkNewVersion)
        End If

        For Each gpsRow As dsInstruments.GpsRow In AisInstrumentData.BridgeUtilities.InstrumentsDataSet.dtGPS.Rows
        Next
        For Each weatherRow As dsInstruments.dtWeatherRow In AisInstrumentData.BridgeUtilities.InstrumentsDataSet.dtWeather.Rows
        Next
        For Each headingRow As dsInstruments.dtHeadingRow In AisInstrumentData.BridgeUtilities.InstrumentsDataSet.dtHeading.Rows
        Next
        For Each sounderRow As dsInstruments.dtSounderRow In AisInstrumentData.BridgeUtilities.InstrumentsDataSet.dtSounder.Rows
        Next
        For Each velocityRow As dsInstruments.dtVelocityRow In AisInstrumentData.BridgeUtilities.InstrumentsDataSet.dtVelocity.Rows
        Next
        For Each customRow As dsInstruments.dtCustomRow In AisInstrumentData.BridgeUtilities.InstrumentsDataSet.dtCustom.Rows
        Next
        For Each osdRow As dsInstruments.dtOSDRow In AisInstrumentData.BridgeUtilities.InstrumentsDataSet.dtOSD.Rows
        Next

        Try
            If AisInstrumentData.BridgeUtilities.StateSettingsTable.Rows.Count > 0 Then
                ' Only the first state row is read, and its app list is split on semicolons. Any
                ' exception here is caught, so the load continues.
                Dim apps As String() = CType(AisInstrumentData.BridgeUtilities.StateSettingsTable.Rows(0), dsSettings.dtStateSettingsRow).strAppsToRestore.Split(New Char() {";"c})
                For Each app As String In apps
                Next
            End If
        Catch ex As Exception
        End Try

        AisInstrumentData.BridgeUtilities.IsDirty = True
        RunPortWorker()
        CheckForUpdates(False)

        ' The date and time shown are UTC, formatted with the current culture's short patterns.
        tslDate.Text = DateTime.UtcNow.ToShortDateString()
        tslTime.Text = DateTime.UtcNow.ToShortTimeString()
        ssStatus.Text = Localization.ColumnNames.GetString(40574)

        OpenTargetsManager()

        ssStatus.Text = ""
        ' The window size is set last, after every other step, so it applies whatever size the
        ' earlier steps left.
        Me.Width = 1100
        Me.Height = 800
    End Sub

    ''' <summary>
    ''' Runs on DockControlActivated. The activated control is kept in _activeDockControl for use
    ''' elsewhere.
    ''' </summary>
    Private Sub HandleDockStateChanged(ByVal sender As Object, ByVal e As DockControlEventArgs) Handles SandDockManager1.DockControlActivated
        _activeDockControl = e.DockControl

        If e.DockControl.Name = Localization.ColumnNames.GetString(13584) Then
            ' These menu items are only disabled here and never re-enabled in this handler.
            tsmiDockOption1.Enabled = False
        End If

        If e.DockControl.Name = Localization.ColumnNames.GetString(15746) Then
            tsmiDockOption2.Enabled = False
        End If

        If e.DockControl.Name = Localization.ColumnNames.GetString(39730) Then
            ' The editor toolbar and its separator appear only while that one named dock control
            ' is active and are hidden for all others.
            Me.tlbEditorControls.Visible = True
            Me.tlbSeparatorAux1.Visible = True
        Else
            Me.tlbEditorControls.Visible = False
            Me.tlbSeparatorAux1.Visible = False
        End If
    End Sub

#End Region

End Class
