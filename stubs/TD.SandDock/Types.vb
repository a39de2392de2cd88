' Stand-in for the commercial TD.SandDock docking library, written from how the program calls it.
' This file: the enums, the docking rules, the event arguments and their handler delegates.

''' <summary>Where a dock control is shown.</summary>
Public Enum DockSituation
    None
    Docked
    Document
    Floating
End Enum

''' <summary>How Open shows a control: only on screen, also selected, or also given the focus.</summary>
Public Enum WindowOpenMethod
    OnScreen
    OnScreenSelect
    OnScreenActivate
End Enum

''' <summary>Where a user may put a control (all allowed by default).</summary>
Public Class DockingRules
    Public Property AllowDockBottom As Boolean = True
    Public Property AllowDockLeft As Boolean = True
    Public Property AllowDockRight As Boolean = True
    Public Property AllowDockTop As Boolean = True
    Public Property AllowFloat As Boolean = True
    Public Property AllowTab As Boolean = True
End Class

Public Class DockControlEventArgs
    Inherits EventArgs

    Private ReadOnly _dockControl As DockControl

    Public Sub New(dockControl As DockControl)
        _dockControl = dockControl
    End Sub

    Public ReadOnly Property DockControl As DockControl
        Get
            Return _dockControl
        End Get
    End Property
End Class

Public Class DockControlClosingEventArgs
    Inherits CancelEventArgs

    Private ReadOnly _dockControl As DockControl

    Public Sub New(dockControl As DockControl)
        _dockControl = dockControl
    End Sub

    Public ReadOnly Property DockControl As DockControl
        Get
            Return _dockControl
        End Get
    End Property
End Class

Public Class ShowControlContextMenuEventArgs
    Inherits EventArgs

    Private ReadOnly _dockControl As DockControl
    Private ReadOnly _position As Point

    Public Sub New(dockControl As DockControl, position As Point)
        _dockControl = dockControl
        _position = position
    End Sub

    Public ReadOnly Property DockControl As DockControl
        Get
            Return _dockControl
        End Get
    End Property

    ''' <summary>The click position, relative to DockControl's client area.</summary>
    Public ReadOnly Property Position As Point
        Get
            Return _position
        End Get
    End Property
End Class

Public Delegate Sub DockControlEventHandler(sender As Object, e As DockControlEventArgs)
Public Delegate Sub DockControlClosingEventHandler(sender As Object, e As DockControlClosingEventArgs)
Public Delegate Sub ShowControlContextMenuEventHandler(sender As Object, e As ShowControlContextMenuEventArgs)
