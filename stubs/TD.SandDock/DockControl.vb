' Stand-in for the commercial TD.SandDock docking library, written from how the program calls it.
' This file: DockControl (the base of documents and tool windows) and its kinds. A dock control moves
' itself between its hosts: a tab of the manager's document area, its own floating Form, or a tab of
' its DockContainer.

Public Class DockControl
    Inherits UserControl

    Private _tabText As String = ""
    Private _manager As SandDockManager
    Private _situation As DockSituation = DockSituation.None
    Private _collapsed As Boolean
    Private _dockingRules As New DockingRules()
    Private _floatSize As Size = Size.Empty

    ' The current host: the tab page it sits on (document area, container or floating form), and
    ' its floating form.
    Friend Page As TabPage
    Friend FloatForm As Form
    ' The DockContainer a DockableWindow belongs to (docking puts it back there).
    Friend HomeContainer As DockContainer

    Public Event Closing As DockControlClosingEventHandler

    Public Property TabText As String
        Get
            Return _tabText
        End Get
        Set(value As String)
            _tabText = If(value, "")
            UpdateCaption()
        End Set
    End Property

    <Browsable(False)>
    Public ReadOnly Property DockSituation As DockSituation
        Get
            Return _situation
        End Get
    End Property

    ''' <summary>The manager given, else the one whose OwnerForm holds this control's container.</summary>
    <Browsable(False)>
    Public Property Manager As SandDockManager
        Get
            If _manager IsNot Nothing Then Return _manager
            Return SandDockManager.FindFor(If(CType(HomeContainer, Control), Me))
        End Get
        Set(value As SandDockManager)
            _manager = value
        End Set
    End Property

    ''' <summary>True while a docked window is hidden to its container's strip.</summary>
    Public Property Collapsed As Boolean
        Get
            Return _collapsed
        End Get
        Set(value As Boolean)
            If value = _collapsed OrElse _situation <> DockSituation.Docked Then Return
            _collapsed = value
            If HomeContainer IsNot Nothing Then HomeContainer.UpdateLayoutState()
        End Set
    End Property

    Public Property DockingRules As DockingRules
        Get
            Return _dockingRules
        End Get
        Set(value As DockingRules)
            _dockingRules = If(value, New DockingRules())
        End Set
    End Property

    Friend ReadOnly Property Caption As String
        Get
            Return If(_tabText <> "", _tabText, Text)
        End Get
    End Property

    Friend Sub SetSituation(situation As DockSituation)
        _situation = situation
    End Sub

    Public Sub Open()
        Open(WindowOpenMethod.OnScreenActivate)
    End Sub

    ''' <summary>Shows the control where it belongs if it is not open (a document as a tab, a window
    ''' in its container), then selects it unless the method is OnScreen.</summary>
    Public Sub Open(method As WindowOpenMethod)
        If _situation = DockSituation.None Then
            If TypeOf Me Is TabbedDocument Then MoveToDocuments() Else MoveToContainer()
        End If
        If method <> WindowOpenMethod.OnScreen Then Activate()
    End Sub

    ''' <summary>Puts the control back: a document into the document tabs, a window into its container.</summary>
    Public Sub OpenDocked()
        If TypeOf Me Is TabbedDocument Then MoveToDocuments() Else MoveToContainer()
        Activate()
    End Sub

    ''' <summary>Moves the control into its own window, on a tab of its own (its context menu).</summary>
    Public Sub OpenFloating()
        If _situation = DockSituation.Floating Then
            Activate()
            Return
        End If
        Dim m As SandDockManager = Manager
        Dim owner As Form = Nothing
        If m IsNot Nothing AndAlso m.OwnerForm IsNot Nothing Then owner = m.OwnerForm.FindForm()
        Dim clientSize As Size = _floatSize
        If clientSize.IsEmpty Then clientSize = If(Width > 0 AndAlso Height > 0, Size, New Size(300, 200))
        Detach()

        Dim f As New Form()
        f.Text = Caption
        f.FormBorderStyle = If(TypeOf Me Is DockableWindow, FormBorderStyle.SizableToolWindow, FormBorderStyle.Sizable)
        f.ShowInTaskbar = False
        f.StartPosition = FormStartPosition.Manual
        f.ClientSize = clientSize
        If owner IsNot Nothing Then f.Location = owner.Location + New Size(40, 60)
        Dim tabs As New TabControl()
        tabs.Dock = DockStyle.Fill
        TabMenus.Hook(tabs)
        Page = New TabPage(Caption)
        Page.Tag = Me
        Dock = DockStyle.Fill
        Page.Controls.Add(Me)
        tabs.TabPages.Add(Page)
        f.Controls.Add(tabs)
        FloatForm = f
        _situation = DockSituation.Floating
        AddHandler f.FormClosing, AddressOf OnFloatFormClosing
        AddHandler f.Activated, AddressOf OnFloatFormActivated
        If m IsNot Nothing Then m.Register(Me)
        If owner IsNot Nothing Then f.Show(owner) Else f.Show()
        If m IsNot Nothing Then m.RaiseActivated(Me)
    End Sub

    ' Set while Closing is raised: a Close called from a Closing handler (one that closes the
    ' control itself) does nothing, the close under way goes on.
    Private _closing As Boolean

    ''' <summary>Raises Closing, then the manager's DockControlClosing; unless one cancels, removes the
    ''' control from its host, raises DockControlClosed and (for a document) disposes it.</summary>
    Public Sub Close()
        If _situation = DockSituation.None OrElse _closing Then Return
        Dim e As New DockControlClosingEventArgs(Me)
        _closing = True
        Try
            OnClosing(e)
        Finally
            _closing = False
        End Try
        If e.Cancel Then Return
        Dim m As SandDockManager = Manager
        If m IsNot Nothing Then
            m.RaiseClosing(e)
            If e.Cancel Then Return
        End If
        Detach()
        If m IsNot Nothing Then
            m.Unregister(Me)
            m.RaiseClosed(New DockControlEventArgs(Me))
        End If
        If TypeOf Me Is TabbedDocument Then Dispose()
    End Sub

    Protected Overridable Sub OnClosing(e As DockControlClosingEventArgs)
        RaiseEvent Closing(Me, e)
    End Sub

    ''' <summary>Brings an open control to the front (selects its tab, activates its window).</summary>
    Public Sub Activate()
        Select Case _situation
            Case DockSituation.None
                Return
            Case DockSituation.Floating
                FloatForm.Activate()
            Case Else
                Dim tabs As TabControl = If(Page IsNot Nothing, TryCast(Page.Parent, TabControl), Nothing)
                If tabs IsNot Nothing Then tabs.SelectedTab = Page
        End Select
        [Select]()
        Dim m As SandDockManager = Manager
        If m IsNot Nothing Then m.RaiseActivated(Me)
    End Sub

    Friend Sub MoveToDocuments()
        If _situation = DockSituation.Document Then Return
        Dim m As SandDockManager = Manager
        If m Is Nothing Then Throw New InvalidOperationException("The document has no SandDockManager.")
        Detach()
        m.AddDocument(Me)
    End Sub

    Friend Sub MoveToContainer()
        If _situation = DockSituation.Docked Then Return
        If HomeContainer Is Nothing Then
            Dim m As SandDockManager = Manager
            If m Is Nothing Then Throw New InvalidOperationException("The window has no DockContainer and no SandDockManager.")
            HomeContainer = m.CreateContainer()
        End If
        Detach()
        HomeContainer.Attach(Me)
    End Sub

    ''' <summary>Takes the control off its host without raising events.</summary>
    Friend Sub Detach()
        If Page IsNot Nothing Then
            Dim p As TabPage = Page
            Page = Nothing
            Dim tabs As TabControl = TryCast(p.Parent, TabControl)
            If tabs IsNot Nothing AndAlso p.ContainsFocus Then tabs.Focus()
            p.Controls.Remove(Me)
            If tabs IsNot Nothing Then TabMenus.RemovePage(tabs, p)
            p.Dispose()
        End If
        If FloatForm IsNot Nothing Then
            Dim f As Form = FloatForm
            FloatForm = Nothing
            _floatSize = f.ClientSize
            f.Controls.Remove(Me)
            f.Dispose()
        End If
        _situation = DockSituation.None
        _collapsed = False
        If HomeContainer IsNot Nothing Then HomeContainer.UpdateLayoutState()
    End Sub

    Private Sub UpdateCaption()
        If Page IsNot Nothing Then Page.Text = Caption
        If FloatForm IsNot Nothing Then FloatForm.Text = Caption
        If HomeContainer IsNot Nothing Then HomeContainer.UpdateLayoutState()
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        UpdateCaption()
    End Sub

    Protected Overrides Sub OnEnter(e As EventArgs)
        MyBase.OnEnter(e)
        Dim m As SandDockManager = Manager
        If m IsNot Nothing AndAlso _situation <> DockSituation.None Then m.RaiseActivated(Me)
    End Sub

    Private Sub OnFloatFormClosing(sender As Object, e As FormClosingEventArgs)
        ' The user closing the window closes the control (its handlers may cancel); other reasons
        ' (the owner closing) let the window go.
        If sender IsNot FloatForm OrElse e.CloseReason <> CloseReason.UserClosing Then Return
        e.Cancel = True
        BeginInvoke(New MethodInvoker(AddressOf Close))
    End Sub

    Private Sub OnFloatFormActivated(sender As Object, e As EventArgs)
        Dim m As SandDockManager = Manager
        If m IsNot Nothing AndAlso sender Is FloatForm Then m.RaiseActivated(Me)
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then
            Dim host As Control = If(CType(Page, Control), FloatForm)
            If host IsNot Nothing AndAlso (host.Disposing OrElse host.IsDisposed) Then
                ' The host is going away with its children.
                Page = Nothing
                FloatForm = Nothing
                _situation = DockSituation.None
            ElseIf _situation <> DockSituation.None Then
                Detach()
            End If
            Dim m As SandDockManager = Manager
            If m IsNot Nothing Then m.Unregister(Me)
            If HomeContainer IsNot Nothing Then HomeContainer.Forget(Me)
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class

''' <summary>A dock control shown as a tab of the manager's document area.</summary>
Public Class TabbedDocument
    Inherits DockControl
End Class

''' <summary>The base class of the program's document windows.</summary>
Public Class UserTabbedDocument
    Inherits TabbedDocument

    Public Sub New()
    End Sub

    ''' <summary>Shows the document as a tab (moving it back from a floating window).</summary>
    Public Sub OpenDocument(method As WindowOpenMethod)
        MoveToDocuments()
        If method <> WindowOpenMethod.OnScreen Then Activate()
    End Sub
End Class

''' <summary>A tool window; the designer puts it into a DockContainer's Controls.</summary>
Public Class DockableWindow
    Inherits DockControl
End Class
