' Stand-in for the commercial TD.SandDock docking library, written from how the program calls it.
' This file: SandDockManager, the component that shows documents as tabs in its OwnerForm's client
' area, lists the open dock controls and raises the docking events.

Public Class SandDockManager
    Inherits Component

    Private Shared ReadOnly AllManagers As New List(Of SandDockManager)

    Private _ownerForm As Control
    Private _tabs As TabControl
    ' Documents and floating controls this manager has shown (docked windows are found in the
    ' DockContainers on OwnerForm).
    Private ReadOnly _controls As New List(Of DockControl)
    Private _lastActivated As DockControl

    Public Event DockControlClosing As DockControlClosingEventHandler
    Public Event DockControlClosed As DockControlEventHandler
    Public Event DockControlActivated As DockControlEventHandler
    Public Event ShowControlContextMenu As ShowControlContextMenuEventHandler

    Public Sub New()
        SyncLock AllManagers
            AllManagers.Add(Me)
        End SyncLock
    End Sub

    Public Sub New(container As IContainer)
        Me.New()
        If container IsNot Nothing Then container.Add(Me)
    End Sub

    ''' <summary>The form whose client area shows the document tabs.</summary>
    Public Property OwnerForm As Control
        Get
            Return _ownerForm
        End Get
        Set(value As Control)
            _ownerForm = value
        End Set
    End Property

    ''' <summary>The document on the selected tab.</summary>
    <Browsable(False)>
    Public ReadOnly Property ActiveTabbedDocument As TabbedDocument
        Get
            If _tabs Is Nothing OrElse _tabs.IsDisposed OrElse _tabs.SelectedTab Is Nothing Then Return Nothing
            Return TryCast(_tabs.SelectedTab.Tag, TabbedDocument)
        End Get
    End Property

    ''' <summary>Every open dock control: the document tabs in order, the floating ones, then the
    ''' windows docked in the DockContainers on OwnerForm.</summary>
    Public Function GetDockControls() As DockControl()
        Dim list As New List(Of DockControl)
        If _tabs IsNot Nothing AndAlso Not _tabs.IsDisposed Then
            For Each page As TabPage In _tabs.TabPages
                Dim dc As DockControl = TryCast(page.Tag, DockControl)
                If dc IsNot Nothing Then list.Add(dc)
            Next
        End If
        For Each dc As DockControl In _controls
            If dc.DockSituation <> DockSituation.None AndAlso Not list.Contains(dc) Then list.Add(dc)
        Next
        If _ownerForm IsNot Nothing Then
            For Each container As DockContainer In FindContainers(_ownerForm)
                For Each dc As DockControl In container.Windows
                    If dc.DockSituation <> DockSituation.None AndAlso Not list.Contains(dc) Then list.Add(dc)
                Next
            Next
        End If
        Return list.ToArray()
    End Function

    Public Function GetDockControls(dockSituation As DockSituation) As DockControl()
        Return GetDockControls().Where(Function(dc) dc.DockSituation = dockSituation).ToArray()
    End Function

    Public Function GetDockControlsByDockSituation(dockSituation As DockSituation) As DockControl()
        Return GetDockControls(dockSituation)
    End Function

    ''' <summary>The manager whose OwnerForm holds the given control.</summary>
    Friend Shared Function FindFor(control As Control) As SandDockManager
        If control Is Nothing Then Return Nothing
        SyncLock AllManagers
            For Each m As SandDockManager In AllManagers
                Dim owner As Control = m._ownerForm
                If owner IsNot Nothing AndAlso (owner Is control OrElse owner.Contains(control)) Then Return m
            Next
        End SyncLock
        Return Nothing
    End Function

    Private Shared Iterator Function FindContainers(parent As Control) As IEnumerable(Of DockContainer)
        For Each child As Control In parent.Controls
            If TypeOf child Is DockContainer Then
                Yield CType(child, DockContainer)
            Else
                For Each inner As DockContainer In FindContainers(child)
                    Yield inner
                Next
            End If
        Next
    End Function

    Friend Sub AddDocument(dc As DockControl)
        EnsureTabs()
        Dim page As New TabPage(dc.Caption)
        page.Tag = dc
        dc.Dock = DockStyle.Fill
        page.Controls.Add(dc)
        dc.Page = page
        dc.SetSituation(DockSituation.Document)
        Register(dc)
        _tabs.TabPages.Add(page)
        OnTabsSelectedIndexChanged(_tabs, EventArgs.Empty)
    End Sub

    ''' <summary>A DockContainer at the bottom of OwnerForm, for a window opened without one.</summary>
    Friend Function CreateContainer() As DockContainer
        If _ownerForm Is Nothing Then Throw New InvalidOperationException("SandDockManager.OwnerForm is not set.")
        Dim container As New DockContainer()
        container.Dock = DockStyle.Bottom
        container.Height = 150
        _ownerForm.Controls.Add(container)
        If _tabs IsNot Nothing Then _tabs.BringToFront()
        Return container
    End Function

    Private Sub EnsureTabs()
        If _tabs IsNot Nothing AndAlso Not _tabs.IsDisposed Then Return
        If _ownerForm Is Nothing Then Throw New InvalidOperationException("SandDockManager.OwnerForm is not set.")
        _tabs = New TabControl()
        _tabs.Dock = DockStyle.Fill
        AddHandler _tabs.SelectedIndexChanged, AddressOf OnTabsSelectedIndexChanged
        TabMenus.Hook(_tabs)
        _ownerForm.Controls.Add(_tabs)
        ' The fill control comes last in the docking order, inside the menus, bars and containers.
        _tabs.BringToFront()
    End Sub

    Private Sub OnTabsSelectedIndexChanged(sender As Object, e As EventArgs)
        Dim active As TabbedDocument = ActiveTabbedDocument
        If active IsNot Nothing Then RaiseActivated(active)
    End Sub

    Friend Sub Register(dc As DockControl)
        If Not _controls.Contains(dc) Then _controls.Add(dc)
    End Sub

    Friend Sub Unregister(dc As DockControl)
        _controls.Remove(dc)
        If _lastActivated Is dc Then _lastActivated = Nothing
    End Sub

    Friend Sub RaiseActivated(dc As DockControl)
        If dc Is _lastActivated Then Return
        _lastActivated = dc
        RaiseEvent DockControlActivated(Me, New DockControlEventArgs(dc))
    End Sub

    Friend Sub RaiseClosing(e As DockControlClosingEventArgs)
        RaiseEvent DockControlClosing(Me, e)
    End Sub

    Friend Sub RaiseClosed(e As DockControlEventArgs)
        RaiseEvent DockControlClosed(Me, e)
    End Sub

    Friend Sub RaiseContextMenu(e As ShowControlContextMenuEventArgs)
        RaiseEvent ShowControlContextMenu(Me, e)
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then
            SyncLock AllManagers
                AllManagers.Remove(Me)
            End SyncLock
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class

''' <summary>The tab strips of the document area, the DockContainers and the floating windows: right
''' click on a tab selects it and asks the tab's manager for the context menu, at the click relative
''' to the tab's dock control; pages are taken off with the focus moved out of them first.</summary>
Friend Module TabMenus
    ''' <summary>Mono's TabControl fails when a removed page held the focus or its form's active
    ''' control (it re-enters the control with the old selected index, which it then keeps), so both
    ''' go to the TabControl first.</summary>
    Friend Sub RemovePage(tabs As TabControl, page As TabPage)
        If page.ContainsFocus Then tabs.Focus()
        Dim owner As ContainerControl = TryCast(tabs.GetContainerControl(), ContainerControl)
        If owner IsNot Nothing AndAlso page.Contains(owner.ActiveControl) AndAlso tabs.CanSelect Then owner.ActiveControl = tabs
        tabs.TabPages.Remove(page)
    End Sub

    Friend Sub Hook(tabs As TabControl)
        AddHandler tabs.MouseDown, AddressOf OnMouseDown
        AddHandler tabs.MouseUp, AddressOf OnMouseUp
    End Sub

    Private Function TabAt(tabs As TabControl, location As Point) As TabPage
        For i As Integer = 0 To tabs.TabCount - 1
            If tabs.GetTabRect(i).Contains(location) Then Return tabs.TabPages(i)
        Next
        Return Nothing
    End Function

    Private Sub OnMouseDown(sender As Object, e As MouseEventArgs)
        If e.Button <> MouseButtons.Right Then Return
        Dim tabs As TabControl = CType(sender, TabControl)
        Dim page As TabPage = TabAt(tabs, e.Location)
        If page Is Nothing Then Return
        tabs.SelectedTab = page
        ' A right-clicked tab's control becomes the active one, as a click on the control would make it.
        Dim dc As DockControl = TryCast(page.Tag, DockControl)
        If dc IsNot Nothing Then dc.Activate()
    End Sub

    Private Sub OnMouseUp(sender As Object, e As MouseEventArgs)
        If e.Button <> MouseButtons.Right Then Return
        Dim tabs As TabControl = CType(sender, TabControl)
        Dim page As TabPage = TabAt(tabs, e.Location)
        If page Is Nothing Then Return
        Dim dc As DockControl = TryCast(page.Tag, DockControl)
        If dc Is Nothing Then Return
        Dim m As SandDockManager = dc.Manager
        If m Is Nothing Then Return
        Dim position As Point = dc.PointToClient(tabs.PointToScreen(e.Location))
        m.RaiseContextMenu(New ShowControlContextMenuEventArgs(dc, position))
    End Sub
End Module
