<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AIS_ClassB_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call. On the finalizer path (False), other
        ' managed objects may already be finalized, so the designer's container is left alone.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base dock document must release its own resources on both paths, so this runs
        ' whether or not the container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

    ' Setup Position Update Timer 
    Friend WithEvents PositionUpdateTimer As System.Windows.Forms.Timer = New System.Windows.Forms.Timer

#Region "DECLARATIONS"
    ' ** Data Fields
    Public PositionUpdateTimerInterval As Long
    Private _retryCount As Integer
    Private _updateEnabled As Boolean
    ''' <summary>
    ''' Until first assigned, this holds DateTime.MinValue, so any time elapsed since it reads as
    ''' extremely large.
    ''' </summary>
    Private _lastPositionUpdate As DateTime

    ''' <summary>
    ''' Timer.Interval is an Integer in milliseconds and must be above zero. A Long over
    ''' 2,147,483,647 (about 24.8 days) cannot be narrowed into it, so such a value fails when
    ''' assigned.
    ''' </summary>
    Public Timer_Interval As Long
    Public Speed As Single
    Public Course As Single
    Public TLat As Long
    Public TLon As Long
    Private _statusText As String
    Private _detailText As String
    Private _selectedIndex As Integer

    Public Saba As Object
    Public Sarl As Object
    Public RestoreTraceScreen As Boolean
    Public AutoMode As Boolean
    Public NavigateMode As Boolean

    ' ** Local Data
    Private _activeControl As Control

    Private _isDirty As Boolean
    Private _lastSaveTime As DateTime
    Private _lastRefreshTime As DateTime

    Private _lastMessage As String
    Private _lastError As String

    Private _traceStartTime As DateTime
    ''' <summary>
    ''' This is created at declaration, before the constructor body runs, so it is never Nothing
    ''' once the control exists. Its items are untyped and must be cast when read.
    ''' </summary>
    Private _targetList As ArrayList = New ArrayList
    Private _pollCount As Integer
#End Region

#Region "METHODS"

#Region "[ CONSTRUCTOR ]"
    ''' <summary>
    ''' Field initializers, including the timer and the list, run before this body. Controls exist
    ''' only after InitializeComponent, so touch none before it.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

#End Region

#End Region

End Class
