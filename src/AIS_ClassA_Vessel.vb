' Tabbed document that holds four Windows Forms timers and, when built, stores the three passed
' strings in buffers before handing the first one to HandleTargetUpdate. When the document closes,
' it marks the close as confirmed, stops four timers fetched through getter calls on itself, and
' releases two ports.
Partial Public Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents PositionUpdateTimer As New System.Windows.Forms.Timer()
    Friend WithEvents timerMessage5 As New System.Windows.Forms.Timer()
    Friend WithEvents timerMessage1 As New System.Windows.Forms.Timer()
    Friend WithEvents timerRadar As New System.Windows.Forms.Timer()

    Private m_intCOGmultFactor As Integer
    Private _positionAvailable As Boolean = False
    Private _pendingMessages As New ArrayList()



#Region " Windows Form Designer generated code "

    Public Sub New(ByVal strIMOnumber As String, ByVal strNavStatus As String, ByVal strSpeed As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The buffers are filled before HandleTargetUpdate runs, so that call can read them; the
        ' IMO number goes into _callSignBuffer.
        _callSignBuffer = strIMOnumber

        _draughtBuffer = strNavStatus
        _headingBuffer = strSpeed


        'Add any initialization after the InitializeComponent() call

        Call HandleTargetUpdate(strIMOnumber)


    End Sub

    ''' <summary>
    ''' _closeConfirmed is set before the timers stop and the ports are released, and each release
    ''' passes an empty string.
    ''' </summary>
    Private Sub HandleDockClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles MyBase.Closing
        _closeConfirmed = True
        StopTimer(GetCurrentState(Me))
        StopTimer(GetActiveRecord(Me))
        StopTimer(GetLinkedRows(Me))
        StopTimer(GetSourceData(Me))
        ReleasePort(_selectedPortIndex, "")
        ReleasePort(ReadCount, "")
    End Sub


#End Region

End Class
