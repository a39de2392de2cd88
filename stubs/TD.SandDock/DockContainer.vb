' Stand-in for the commercial TD.SandDock docking library, written from how the program calls it.
' This file: DockContainer, a panel docked at an edge of the form (the designer sets Dock) that
' shows its DockableWindows as tabs; collapsed windows leave a thin strip with a button each.

Public Class DockContainer
    Inherits Panel

    Private Const StripSize As Integer = 26

    Private ReadOnly _windows As New List(Of DockControl)
    Private ReadOnly _tabs As New TabControl()
    Private ReadOnly _strip As New FlowLayoutPanel()
    ' The container's height (or width) before all its windows collapsed; -1 while not shrunk.
    Private _restoreSize As Integer = -1

    Public Sub New()
        _tabs.Dock = DockStyle.Fill
        _tabs.Alignment = TabAlignment.Bottom
        _strip.Visible = False
        _strip.WrapContents = False
        _strip.Size = New Size(StripSize, StripSize)
        Controls.Add(_tabs)
        Controls.Add(_strip)
        AddHandler _tabs.SelectedIndexChanged, AddressOf OnTabsSelectedIndexChanged
        TabMenus.Hook(_tabs)
    End Sub

    ''' <summary>The windows that belong here, open or not.</summary>
    Friend ReadOnly Property Windows As DockControl()
        Get
            Return _windows.ToArray()
        End Get
    End Property

    ''' <summary>A DockableWindow the designer adds to Controls opens docked here.</summary>
    Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
        MyBase.OnControlAdded(e)
        Dim window As DockableWindow = TryCast(e.Control, DockableWindow)
        If window Is Nothing Then Return
        If window.DockSituation <> DockSituation.None Then window.Detach()
        Attach(window)
    End Sub

    Friend Sub Attach(window As DockControl)
        If Not _windows.Contains(window) Then _windows.Add(window)
        window.HomeContainer = Me
        Dim page As New TabPage(window.Caption)
        page.Tag = window
        window.Dock = DockStyle.Fill
        page.Controls.Add(window)
        window.Page = page
        window.SetSituation(DockSituation.Docked)
        _tabs.TabPages.Add(page)
        UpdateLayoutState()
    End Sub

    Friend Sub Forget(window As DockControl)
        _windows.Remove(window)
        If Not (Disposing OrElse IsDisposed) Then UpdateLayoutState()
    End Sub

    ''' <summary>Moves collapsed windows from the tabs to the strip and back, and sizes the container.</summary>
    Friend Sub UpdateLayoutState()
        If Disposing OrElse IsDisposed Then Return
        For Each window As DockControl In _windows
            If window.Page Is Nothing OrElse window.DockSituation <> DockSituation.Docked Then Continue For
            Dim inTabs As Boolean = _tabs.TabPages.Contains(window.Page)
            If window.Collapsed AndAlso inTabs Then TabMenus.RemovePage(_tabs, window.Page)
            If Not window.Collapsed AndAlso Not inTabs Then
                _tabs.TabPages.Add(window.Page)
                _tabs.SelectedTab = window.Page
            End If
            window.Page.Text = window.Caption
        Next

        Dim vertical As Boolean = (Dock = DockStyle.Left OrElse Dock = DockStyle.Right)
        _strip.Dock = If(Dock = DockStyle.Top OrElse Dock = DockStyle.Left OrElse Dock = DockStyle.Right, Dock, DockStyle.Bottom)
        _strip.FlowDirection = If(vertical, FlowDirection.TopDown, FlowDirection.LeftToRight)
        Dim oldButtons As Control() = _strip.Controls.Cast(Of Control)().ToArray()
        _strip.Controls.Clear()
        For Each button As Control In oldButtons
            button.Dispose()
        Next
        Dim anyOpen As Boolean = False
        Dim anyExpanded As Boolean = False
        For Each window As DockControl In _windows
            If window.DockSituation <> DockSituation.Docked Then Continue For
            anyOpen = True
            If Not window.Collapsed Then
                anyExpanded = True
                Continue For
            End If
            Dim button As New Button()
            button.Text = window.Caption
            button.Tag = window
            button.FlatStyle = FlatStyle.Flat
            button.AutoSize = True
            button.Margin = New Padding(1)
            AddHandler button.Click, AddressOf OnStripButtonClick
            _strip.Controls.Add(button)
        Next
        _strip.Visible = _strip.Controls.Count > 0
        _tabs.Visible = anyExpanded

        If anyOpen AndAlso Not anyExpanded Then
            If _restoreSize < 0 Then _restoreSize = If(vertical, Width, Height)
            If vertical Then Width = StripSize Else Height = StripSize
        ElseIf _restoreSize >= 0 Then
            If vertical Then Width = _restoreSize Else Height = _restoreSize
            _restoreSize = -1
        End If
        If _windows.Count > 0 Then Visible = anyOpen
    End Sub

    Private Sub OnStripButtonClick(sender As Object, e As EventArgs)
        Dim window As DockControl = TryCast(CType(sender, Control).Tag, DockControl)
        ' Later, so the button is not disposed inside its own Click.
        If window IsNot Nothing Then BeginInvoke(New MethodInvoker(Sub() window.Collapsed = False))
    End Sub

    Protected Overrides Sub OnDockChanged(e As EventArgs)
        MyBase.OnDockChanged(e)
        UpdateLayoutState()
    End Sub

    Private Sub OnTabsSelectedIndexChanged(sender As Object, e As EventArgs)
        If _tabs.SelectedTab Is Nothing Then Return
        Dim window As DockControl = TryCast(_tabs.SelectedTab.Tag, DockControl)
        If window Is Nothing Then Return
        Dim m As SandDockManager = window.Manager
        If m IsNot Nothing Then m.RaiseActivated(window)
    End Sub
End Class
