' Declares the designer half of a tabbed-document class: a Dispose override that releases the
' designer component container, the controls placed on the document, and a block of state fields.
' No field here has an initializer, so each starts at its type's default (zero, False, Nothing or
' Date.MinValue) until other code assigns it.
Imports System.Threading
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AIS_ClassB_Vessel

    Inherits TD.SandDock.UserTabbedDocument

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, not from finalization, and
        ' only if the designer created it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so the document's own cleanup is
        ' never skipped.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls through Handles clauses, and assigning a new
    ''' control to a field moves those bindings to it.
    ''' </summary>
    Friend WithEvents lblAISPort As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblRadarPortparameters As System.Windows.Forms.Label
    Friend WithEvents lblAISPortParameters As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblDraught As System.Windows.Forms.Label
    Friend WithEvents tbDraught As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' There is one check box for each AIS message type: 14, 24, 19 and 18.
    ''' </summary>
    Friend WithEvents chkMsg14Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg24Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg19Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg18Xmit As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Any code holding the document can set these public fields directly, and nothing here
    ''' validates the values.
    ''' </summary>
    Public PositionUpdateTimerInterval As Long

    Private _nameTagIndex As Integer
    Private ReportId As Integer
    Private _isUpdating As Boolean
    Private _lastPositionUpdate As Date

    Public Timer_Interval As Long

    Public Speed As Single
    Public Course As Single

    Public TLat As Long
    Public TLon As Long
    Private _ownShipName As String
    Private _aisPortSettings As String

    Private _activeTimerId As Integer

    Public Saba As Object
    Public Sarl As Object

    Public RestoreTraceScreen As Boolean

    Public AutoMode As Boolean
    Public NavigateMode As Boolean
    Private _activeControl As Control

    Private _isConnected As Boolean
    Private _lastRadarUpdate As Date
    Private _lastAisUpdate As Date
    Private _radarMessage As String
    Private _aisMessage As String
    Private _lastTargetUpdate As Date
    Private _routeIndex As Integer
    Private MessageNumber As Integer
    Private IsRecording As Boolean
    Private IsVerbose As Boolean

    Private _distanceText As String
    Private _aisSentence As String
    Private _gpsSentence As String
    Private _radarSentence As String
    Private _navStatus As String
    Private _defaultText As String

End Class
