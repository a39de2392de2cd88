' Declares the main window's controls and private state as one part of a partial Form class. The
' controls include a menu strip, a tool strip, a status strip, a SandDock docking manager and
' container, a button panel, a set of vessel-data labels and print components. The WithEvents
' fields let procedures in the class bind to those controls' events through Handles clauses. The
' remaining fields hold counters, settings, the log writer and text that the form shares between
' its own procedures. Option Strict On turns off implicit narrowing and late binding, so every
' conversion must be explicit.
#Region " Imports "

Option Explicit On
Option Strict On

Imports TD.SandDock
Imports System.ComponentModel
Imports System.IO
Imports System.Drawing.Printing

#End Region

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region " Variables "
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because these fields are declared WithEvents, assigning a new control to one moves every
    ''' Handles-bound handler from the old instance to the new one. Assigning Nothing detaches those
    ''' handlers.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents toolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlControl As System.Windows.Forms.Panel
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstantiateOwnShipDataPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObjectExplorerPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OwnShipControlsPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TraceIOPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This context menu holds the Float item below it. It is separate from the main menu strip.
    ''' </summary>
    Friend WithEvents cmnuWindow As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmnuFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogFileToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A HelpProvider attaches help text or a help file to individual controls, and the user opens
    ''' it with F1.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents CommunicationsSettingsToolstripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GeneralSettingsToolstripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FreezeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents statusSendBuffer As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ssStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusSendBufferText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusBytesText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusBytes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TargetsManagerPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImportTargetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The SandDock manager and DockContainer2 organise panels that can dock, float or tab inside
    ''' the form.
    ''' </summary>
    Friend WithEvents SandDockManager2 As TD.SandDock.SandDockManager
    Friend WithEvents btnOSD As System.Windows.Forms.Button
    Friend WithEvents btnGPS1 As System.Windows.Forms.Button
    Friend WithEvents btnGPS2 As System.Windows.Forms.Button
    Friend WithEvents btnHeading As System.Windows.Forms.Button
    Friend WithEvents btnVelocity As System.Windows.Forms.Button
    Friend WithEvents lblHDGtd As System.Windows.Forms.Label
    Friend WithEvents lblSOGtd As System.Windows.Forms.Label
    Friend WithEvents lblCOGtd As System.Windows.Forms.Label
    Friend WithEvents lblLongitude As System.Windows.Forms.Label
    Friend WithEvents lblLatitude As System.Windows.Forms.Label
    Friend WithEvents lblNavStatus As System.Windows.Forms.Label
    Friend WithEvents lblETA As System.Windows.Forms.Label
    Friend WithEvents lblDestination As System.Windows.Forms.Label
    Friend WithEvents lblPosDevice As System.Windows.Forms.Label
    Friend WithEvents lblTypeOfCargo As System.Windows.Forms.Label
    Friend WithEvents lblTypeOfShip As System.Windows.Forms.Label
    Friend WithEvents lblDraught As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblIMO As System.Windows.Forms.Label
    Friend WithEvents lblCallSign As System.Windows.Forms.Label
    Friend WithEvents lblMMSI As System.Windows.Forms.Label
    Friend WithEvents lblAISClass As System.Windows.Forms.Label
    Friend WithEvents DockContainer2 As TD.SandDock.DockContainer
    ''' <summary>
    ''' Items in an untyped ArrayList come back as Object. Under Option Strict On, each one needs a
    ''' DirectCast or CType before any of its members can be used. The field is Nothing until a list
    ''' is assigned.
    ''' </summary>
    Private Vessels As ArrayList
    ''' <summary>
    ''' A StreamWriter buffers its output, so written text reaches the file only after Flush, Close
    ''' or Dispose. The field is Nothing until a writer is opened.
    ''' </summary>
    Private _logWriter As System.IO.StreamWriter
    ''' <summary>
    ''' These Integer fields all start at 0 and hold at most 2,147,483,647. VB checks integer
    ''' overflow by default, so an increment past that limit throws OverflowException instead of
    ''' wrapping.
    ''' </summary>
    Private _messageCount As Integer
    Private _byteCount As Integer
    Private _targetCount As Integer
    Private _selectedRow As Integer
    Private _refreshInterval As Integer
    Private _lastSentTicks As Integer
    Private _lastAltitude As Integer
    Private _ownShipIndex As Integer
    Private _clickCount As Integer
    ''' <summary>
    ''' This field starts as False.
    ''' </summary>
    Private _isEnabled As Boolean
    ''' <summary>
    ''' This field stays Nothing until a dock control is assigned, so any code that reads it must
    ''' check for Nothing first.
    ''' </summary>
    Private _activeDockControl As TD.SandDock.DockControl
    ''' <summary>
    ''' The Long type gives this field a 64-bit range, unlike the Integer fields above.
    ''' </summary>
    Private _timeDifference As Long
    Private _splashForm As frmSplash
    Private _dataFilePath2 As String
    ''' <summary>
    ''' This dialog is the only object field created by an initializer, so it exists as soon as the
    ''' form is constructed. The other object fields start as Nothing.
    ''' </summary>
    Private _printPreviewDialog As New System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' A PrintDocument raises PrintPage once for each page. The handler sets e.HasMorePages to True
    ''' to ask for another page.
    ''' </summary>
    Friend WithEvents printDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' These strings start as Nothing. VB's = operator and Len treat Nothing as an empty string,
    ''' but calling an instance member such as .Length on it throws NullReferenceException.
    ''' </summary>
    Private _printText As String
    Private _unprintedText As String
#End Region

End Class
