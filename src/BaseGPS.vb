' Declares the controls and shared runtime state of a tabbed document class that is split across
' partial files. The constructor builds the form's controls through InitializeComponent. Dispose
' releases the designer component container before handing cleanup to the base document. Three
' Windows Forms timers are created as field initializers and declared WithEvents, so handlers in
' the class can bind to their events. The remaining fields hold counters, timestamps,
' altitude-simulation values, navigation flags and a waypoint list that the class's methods share.
Imports System.Threading
Imports System.Security.Permissions
Imports System.EventArgs
Imports System.Object
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The controls are Public so code outside the class can read and set their values directly.
    ''' WithEvents lets Handles clauses in the class bind to their events.
    ''' </summary>
    Public WithEvents tbCourse As System.Windows.Forms.TextBox
    Public WithEvents tbAltitude As System.Windows.Forms.TextBox
    Public WithEvents tbVelocity As System.Windows.Forms.TextBox
    Public WithEvents udUTCOffset As System.Windows.Forms.NumericUpDown
    Public WithEvents vdopSpin As System.Windows.Forms.NumericUpDown
    Public WithEvents tbHdop As System.Windows.Forms.NumericUpDown
    Public WithEvents tbPdop As System.Windows.Forms.NumericUpDown
    Public WithEvents tbHeight As System.Windows.Forms.NumericUpDown
    Public WithEvents tbSats As System.Windows.Forms.NumericUpDown
    Public WithEvents optFix1 As System.Windows.Forms.RadioButton
    Public WithEvents optFix0 As System.Windows.Forms.RadioButton
    Public WithEvents chkGPS As System.Windows.Forms.CheckedListBox
    Public WithEvents chkWAAS As System.Windows.Forms.CheckedListBox
    Public WithEvents rbNavigate As System.Windows.Forms.RadioButton
    Public WithEvents rbAuto As System.Windows.Forms.RadioButton
    Public WithEvents rbNormal As System.Windows.Forms.RadioButton
    Public WithEvents tbBearing As System.Windows.Forms.TextBox
    Public WithEvents tbSteer As System.Windows.Forms.TextBox
    Public WithEvents tbXTE As System.Windows.Forms.TextBox
    Public WithEvents tbDist As System.Windows.Forms.TextBox
    Public WithEvents chkXTE As System.Windows.Forms.CheckBox
    Public WithEvents chkGSA As System.Windows.Forms.CheckBox
    Public WithEvents chkGGA As System.Windows.Forms.CheckBox
    Public WithEvents chkZDA As System.Windows.Forms.CheckBox
    Public WithEvents chkVTG As System.Windows.Forms.CheckBox
    Public WithEvents chkRMC As System.Windows.Forms.CheckBox
    Public WithEvents chkGLL As System.Windows.Forms.CheckBox
    Public WithEvents chkDTM As System.Windows.Forms.CheckBox
    Public WithEvents chkRMB As System.Windows.Forms.CheckBox
    Public WithEvents cmbGLLmode As System.Windows.Forms.ComboBox
    Public WithEvents cmbRMBmode As System.Windows.Forms.ComboBox
    Public WithEvents cmbXTEmode As System.Windows.Forms.ComboBox
    Public WithEvents cmbVTGmode As System.Windows.Forms.ComboBox
    Public WithEvents cmbRMCmode As System.Windows.Forms.ComboBox
    Public WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Public WithEvents cmbGGAmode As System.Windows.Forms.ComboBox
    Public WithEvents tbInterval As System.Windows.Forms.NumericUpDown
    Public WithEvents chkChecksum As System.Windows.Forms.CheckBox
    Public WithEvents DegreesInputBox2 As System.Windows.Forms.MaskedTextBox
    Public WithEvents DegreesInputBox1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents tbDesc As System.Windows.Forms.TextBox
    Public WithEvents chkLoop As System.Windows.Forms.CheckBox
    Public WithEvents chkTrackBack As System.Windows.Forms.CheckBox
    Public WithEvents udPosUpdate As System.Windows.Forms.NumericUpDown
    Public WithEvents tbRudder As System.Windows.Forms.TextBox
    Public WithEvents optFix2 As System.Windows.Forms.RadioButton
    Public WithEvents udMagVar As System.Windows.Forms.NumericUpDown
    Public WithEvents chkGSV As System.Windows.Forms.CheckBox
    Public WithEvents grpAltitudeSimulation As System.Windows.Forms.GroupBox
    Public WithEvents udAltDecreaseSeconds As System.Windows.Forms.NumericUpDown
    Public WithEvents udAltLevelSeconds As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Labels are Friend rather than Public, so only code in the same assembly can reach them.
    ''' </summary>
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents udAltIncreaseSeconds As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents udAltIncreaseMetersMinute As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents udAltDecreaseMetersMinute As System.Windows.Forms.NumericUpDown
    Public WithEvents chkAltLoop As System.Windows.Forms.CheckBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblSelectedPort As System.Windows.Forms.Label

#Region "Declarations"

    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update controls
    ''' without marshalling. Because it is a field initializer, it exists before the constructor
    ''' calls InitializeComponent.
    ''' </summary>
    Friend WithEvents PositionUpdateTimer As New System.Windows.Forms.Timer

    ''' <summary>
    ''' Timer.Interval takes an Integer number of milliseconds, so this Long value must fit in
    ''' Integer range before it can be assigned to a timer.
    ''' </summary>
    Public PositionUpdateTimerInterval As Long

    ''' <summary>
    ''' Each of the three timers raises its own Tick events. Handlers for different timers still run
    ''' one at a time on the UI thread.
    ''' </summary>
    Public WithEvents timerGPS As New System.Windows.Forms.Timer
    Dim _itemCount As Integer
    Dim _isStopped As Boolean
    Dim _lastUpdateTime As Date

    Public Timer_Interval As Long

    Public Speed As Single
    Public Course As Single

    Public WithEvents AltitudeSimulationTimer As New System.Windows.Forms.Timer
    ''' <summary>
    ''' Decimal keeps repeated additions of a step exact. For example, adding 0.1 ten times to zero
    ''' gives exactly 1.0, with no binary rounding drift.
    ''' </summary>
    Dim _altitudeStep As Decimal = 0
    Dim _altitudeValue As Decimal = 0
    Dim _climbStep As Decimal = 0
    Dim _routeLoaded As Boolean = True
    ''' <summary>
    ''' The altitude state starts at Climb. Together with the zeroed step and value fields, this
    ''' gives the altitude simulation a known starting point.
    ''' </summary>
    Dim _altitudeState As altState = altState.Climb

    Public TLat As Long 'Scenario Target Latitude
    Public TLon As Long 'Scenario Target Longitude
    Dim _scenarioFile As String
    Dim _logFile As String
    Public Saba As Object   'SemiAxisBaseA variable from Scenario Radar Attach
    Public Sarl As Object   'SemiAxisRadarLon variable from Scenario Radar Attach
    Public RestoreTraceScreen As Boolean    'Restore screen as saved or not
    Public AutoMode As Boolean  'AutoMode is ON
    Public NavigateMode As Boolean  'Navigate mode is ON

    Private _activeControl As System.Windows.Forms.Control

    Dim _traceEnabled As Boolean
    Dim _lastFixTime As DateTime
    Dim _lastSentenceTime As DateTime
    Dim _portName As String
    Dim _routeName As String
    Dim _lastSimTime As DateTime

    ''' <summary>
    ''' ArrayList stores items as Object, so each waypoint has to be cast back to its type when it
    ''' is read.
    ''' </summary>
    Dim _waypoints As ArrayList = New ArrayList

    ''' <summary>
    ''' These fields keep a running sentence count, partly assembled text and the last sentence.
    ''' They persist between calls, so they carry state from one update to the next.
    ''' </summary>
    Dim _sentenceTotal As Integer
    Dim _pendingText As String
    Dim _lastSentence As String
    Dim _bearingDelta As Decimal = 0
    Dim _navigationState As LabelTexts
#End Region

    ''' <summary>
    ''' VB runs field initializers (the timers and the waypoint list) right after the base
    ''' constructor. That happens before this body, so they already exist when InitializeComponent
    ''' creates and wires the controls.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso skips the container when Dispose is reached from the finalizer path, where
        ' disposing is False. It also skips it when no container was ever assigned, which avoids a
        ' null reference.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base call runs on every path, so the base document releases its own resources even
        ' when there is no component container to dispose.
        MyBase.Dispose(disposing)
    End Sub

End Class
