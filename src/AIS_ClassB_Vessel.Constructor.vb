' Declares a tabbed document's Windows Forms timers and pending-item list, then builds the
' document by initializing its components, storing the three constructor strings in fields, and
' loading settings keyed by the first string.
Imports TD.SandDock
Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

#Region "Fields"
    Friend WithEvents PositionUpdateTimer As New System.Windows.Forms.Timer
    Friend WithEvents timerMessage18 As New System.Windows.Forms.Timer
    Friend WithEvents timerMessage19 As New System.Windows.Forms.Timer
    Friend WithEvents timerMessage24 As New System.Windows.Forms.Timer
    Friend WithEvents timerMessage14 As New System.Windows.Forms.Timer
    Friend WithEvents timerRadar As New System.Windows.Forms.Timer
    Dim _pendingItems As New System.Collections.ArrayList
#End Region

#Region "Constructor"
    Public Sub New(ByVal strIMOnumber As String, ByVal strNavStatus As String, ByVal strSpeed As String)
        MyBase.New()
        ' Components are initialized before any field is assigned or settings are loaded.
        Call Me.InitializeComponent()
        Me._gpsSentence = strIMOnumber
        Me._navStatus = strNavStatus
        Me._defaultText = strSpeed
        ' Runs last, so the three fields above are already set when settings load.
        Call Me.LoadVesselSettings(strIMOnumber)
    End Sub
#End Region

End Class
