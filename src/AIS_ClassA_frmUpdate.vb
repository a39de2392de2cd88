' Designer-side part of a SandDock tabbed document that declares timers and state fields shared
' with the rest of the partial class, builds its controls in the constructor, and releases its
' component container when disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AIS_ClassA_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These timers are created by field initializers before the constructor body runs, and
    ''' WithEvents lets Handles clauses bind to their events.
    ''' </summary>
    Friend WithEvents PositionUpdateTimer As New System.Windows.Forms.Timer
    Public PositionUpdateTimerInterval As Long
    Friend WithEvents timerMessage5 As New System.Windows.Forms.Timer
    Friend WithEvents timerMessage1 As New System.Windows.Forms.Timer

    Dim _messageIndex As Integer
    Private _positionUpdateActive As Boolean
    Private _lastPositionUpdate As DateTime
    Public Timer_Interval As Long
    Public Speed As Single
    Public Course As Single
    Private _isModified As Boolean = False
    Public TLat As Long
    Public TLon As Long
    Private PortName As String
    Private _messageText As String
    Private _selectedRow As Integer
    Public Saba As Object
    Public Sarl As Object
    Public RestoreTraceScreen As Boolean
    Public AutoMode As Boolean

    Public NavigateMode As Boolean
    Private _activeControl As System.Windows.Forms.Control

    Dim _isSaving As Boolean

    Dim _updateStartTime As DateTime
    Dim _lastUpdateTime As DateTime
    Dim _sourceText As String
    Dim _statusText As String
    Dim _lastTraceTime As DateTime


    Dim _traceItems As New System.Collections.ArrayList
    Dim _traceCount As Integer

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Called only after InitializeComponent has returned.
        WireHandlers()

    End Sub

    'UserTabbedDocument overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False (finalizer path), managed components are left alone.
        If disposing Then
            ' _components stays Nothing unless something assigned it.
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        ' The base cleanup runs in both cases.
        MyBase.Dispose(disposing)
    End Sub

End Class
