<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    'Clase base reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (Me._components Is Nothing) Then
                Me._components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents grpMessageData As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents grpMessage5 As System.Windows.Forms.GroupBox
    Friend WithEvents grpVoyageData As System.Windows.Forms.GroupBox
    Friend WithEvents grpShipData As System.Windows.Forms.GroupBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents lblMMSI As System.Windows.Forms.Label
    Friend WithEvents tbMMSI As System.Windows.Forms.TextBox
    Friend WithEvents cmbTypeOfShip As System.Windows.Forms.ComboBox
    Friend WithEvents lblIMOnumber As System.Windows.Forms.Label
    Friend WithEvents tbIMOnumber As System.Windows.Forms.TextBox
    Friend WithEvents lblCallSign As System.Windows.Forms.Label
    Friend WithEvents tbCallSign As System.Windows.Forms.TextBox
    Friend WithEvents lblTypeOfCargo As System.Windows.Forms.Label
    Friend WithEvents lblTypeOfShip As System.Windows.Forms.Label
    Friend WithEvents cmbTypeOfCargo As System.Windows.Forms.ComboBox
    Friend WithEvents dtpETA As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDestination As System.Windows.Forms.Label
    Friend WithEvents tbDestination As System.Windows.Forms.TextBox
    Friend WithEvents lblETA As System.Windows.Forms.Label
    Friend WithEvents lblDraught As System.Windows.Forms.Label
    Friend WithEvents tbDraught As System.Windows.Forms.TextBox
    Friend WithEvents lblPositionDevice As System.Windows.Forms.Label
    Friend WithEvents cmbPositionDevice As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPositionAccuracy As System.Windows.Forms.ComboBox
    Friend WithEvents lblPositionAccuracy As System.Windows.Forms.Label
    Friend WithEvents lblDimA As System.Windows.Forms.Label
    Friend WithEvents tbDimC As System.Windows.Forms.TextBox
    Friend WithEvents tbDimA As System.Windows.Forms.TextBox
    Friend WithEvents tbDimD As System.Windows.Forms.TextBox
    Friend WithEvents tbDimB As System.Windows.Forms.TextBox
    Friend WithEvents lblDimD As System.Windows.Forms.Label
    Friend WithEvents lblDimC As System.Windows.Forms.Label
    Friend WithEvents lblDimB As System.Windows.Forms.Label
    Friend WithEvents pnlDimensions As System.Windows.Forms.Panel
    Friend WithEvents grpMessage1 As System.Windows.Forms.GroupBox
    Friend WithEvents DegreesInputBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DegreesInputBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblHDG As System.Windows.Forms.Label
    Friend WithEvents tbHDG As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblSOG As System.Windows.Forms.Label
    Friend WithEvents lblCOG As System.Windows.Forms.Label
    Friend WithEvents tbSOG As System.Windows.Forms.TextBox
    Friend WithEvents tbCOG As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkRAIM As System.Windows.Forms.CheckBox
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents tbIntervalMessage5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents cmbNavStatus As System.Windows.Forms.ComboBox
    Friend WithEvents chkSpecManInd As System.Windows.Forms.CheckBox
    Friend WithEvents lblNavStatus As System.Windows.Forms.Label
    Friend WithEvents lblAISPortParameters As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkChecksum As System.Windows.Forms.CheckBox
    Friend WithEvents tbIntervalMessage1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbROT As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkOwnShip As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg1Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg5Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents cmbGPS As System.Windows.Forms.ComboBox
    Friend WithEvents chkLinkGPS As System.Windows.Forms.CheckBox
    Friend WithEvents chkNoTI As System.Windows.Forms.CheckBox
    Friend WithEvents lblAISPort As System.Windows.Forms.Label
    Friend WithEvents lblRadarPortparameters As System.Windows.Forms.Label
    Friend WithEvents lblRadarPort As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public PositionUpdateTimerInterval As Long

    Private _timerCount As Integer
    Private ReadCount As Integer
    Private _closeConfirmed As Boolean
    Private _lastPositionUpdate As System.DateTime
    Public Timer_Interval As Long
    Public Speed As Single
    Public Course As Single
    Public TLat As Long
    Public TLon As Long
    Private _statusText As String
    Private _errorText As String
    Private SelectedIndex As Integer
    Public Saba As Object
    Public Sarl As Object
    Public RestoreTraceScreen As Boolean
    Public AutoMode As Boolean
    Public NavigateMode As Boolean
    Private _activeControl As System.Windows.Forms.Control
    Private _isDirty As Boolean
    Private _lastPositionUpdate2 As System.DateTime
    Private _lastReceivedTime As System.DateTime
    Private _lastLine As String
    Private _pendingLine As String
    Private _lastTimerTick As System.DateTime
    Private RouteIndex As Integer
    Private _state As VesselState
    Private _stateCount As Integer
    Private IsReading As Boolean
    Private IsConnected As Boolean
    Private DistanceText As String
    Private CourseText As String
    Private _callSignBuffer As String
    Private RouteName As String
    Private _draughtBuffer As String
    Private _headingBuffer As String

End Class
