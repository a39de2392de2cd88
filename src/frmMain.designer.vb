Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmnuDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuAutoHide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuBar1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CommunicationsSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuBar2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmnuFreeze As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents udAltitudeControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents udVelocityControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents udCourseControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents GeneralSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents contextmenuTraceWindow As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents contextTraceMenuItemCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextTraceMenuItemSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpVelocityControl As System.Windows.Forms.GroupBox

    ' Controls the code uses that no piece declared.
    Friend WithEvents NewDocTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenDocTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveDocTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveDocAsTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewDocTSB As System.Windows.Forms.ToolStripButton
    Friend WithEvents CloseDocumentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllDocumentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDockLayout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnbtnToggleDocks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnbtnButler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnbtnWin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDockOption1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDockOption2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents optstrp_ShowItemList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents optstrp_PreviewResult As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbDockLayout As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbToggleDocks As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbConnect As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnStart As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLoadSettings As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbEditorControls As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbSeparatorAux1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tslDate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslTime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents contextTraceMenuItemCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextTraceMenuItemPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PauseTraceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblSpeedUnits As System.Windows.Forms.Label
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    ' The vessels' refresh step (AIS_ClassA_Vessel divides its rate by it).
    Friend WithEvents RefreshNumericUpDown As System.Windows.Forms.NumericUpDown
    ' The own-ship/target data shown in wndTarget; BaseSelectTargets writes their Text.
    Friend WithEvents txtClass As System.Windows.Forms.Label
    Friend WithEvents txtDestMMSI As System.Windows.Forms.Label
    Friend WithEvents txtCallSign As System.Windows.Forms.Label
    Friend WithEvents txtIMO As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.Label
    Friend WithEvents txtDraught As System.Windows.Forms.Label
    Friend WithEvents txtShiptype As System.Windows.Forms.Label
    Friend WithEvents txtCargoType As System.Windows.Forms.Label
    Friend WithEvents txtPosDevice As System.Windows.Forms.Label
    Friend WithEvents txtDestination As System.Windows.Forms.Label
    Friend WithEvents txtEta As System.Windows.Forms.Label
    Friend WithEvents txtNavStatus As System.Windows.Forms.Label
    Friend WithEvents txtLat As System.Windows.Forms.Label
    Friend WithEvents txtLong As System.Windows.Forms.Label
    Friend WithEvents txtMotion As System.Windows.Forms.Label
    Friend WithEvents txtSpeed As System.Windows.Forms.Label
    Friend WithEvents txtHeading As System.Windows.Forms.Label

    ' Implemented in the document pieces (frmMain.Targets.vb, frmMain.CommSettings.vb); while such a
    ' piece is out of the build, the call does nothing.
    Partial Private Sub OpenTargetsManager()
    End Sub

    Partial Private Sub UpdateCommSettingsOnClose()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Creates the window's controls. Visible texts come from the controls' names; the form's Name is
    ''' the string-table entry BridgeUtilities looks the main form up by.
    ''' </summary>
    Private Sub InitializeComponent()
        _components = New System.ComponentModel.Container()

        ' Menus
        MenuStrip1 = New MenuStrip()
        FileToolStripMenuItem = New ToolStripMenuItem("&File")
        NewDocTSMI = New ToolStripMenuItem("&New document")
        OpenDocTSMI = New ToolStripMenuItem("&Open...", Nothing, AddressOf ForwardHelpAction)
        SaveDocTSMI = New ToolStripMenuItem("&Save", Nothing, AddressOf HandleSaveCommand)
        SaveDocAsTSMI = New ToolStripMenuItem("Save &as...", Nothing, AddressOf SaveDocumentAs)
        PrintPreviewTSMI = New ToolStripMenuItem("Print pre&view", Nothing, AddressOf HandleLoad)
        EditToolStripMenuItem = New ToolStripMenuItem("&Edit")
        UndoTSMI = New ToolStripMenuItem("&Undo", Nothing, AddressOf OnUndoClick)
        CutTSMI = New ToolStripMenuItem("Cu&t", Nothing, AddressOf OnCutClick)
        CopyTSMI = New ToolStripMenuItem("&Copy", Nothing, AddressOf OnCopyClick)
        PasteTSMI = New ToolStripMenuItem("&Paste", Nothing, AddressOf OnPasteClick)
        SelectAllTSMI = New ToolStripMenuItem("Select &all", Nothing, AddressOf OnSelectAllClick)
        CloseDocumentToolStripMenuItem = New ToolStripMenuItem("&Close document")
        CloseAllDocumentsToolStripMenuItem = New ToolStripMenuItem("Close &all documents")
        toolStripSeparator = New ToolStripSeparator()
        ImportTargetsToolStripMenuItem = New ToolStripMenuItem("&Import targets...")
        toolStripSeparator1 = New ToolStripSeparator()
        ExitToolStripMenuItem = New ToolStripMenuItem("E&xit")
        ViewToolStripMenuItem = New ToolStripMenuItem("&View")
        InstantiateOwnShipDataPanelToolStripMenuItem = New ToolStripMenuItem("Own ship data panel")
        ObjectExplorerPanelToolStripMenuItem = New ToolStripMenuItem("Object explorer panel")
        OwnShipControlsPanelToolStripMenuItem = New ToolStripMenuItem("Own ship controls panel")
        TraceIOPanelToolStripMenuItem = New ToolStripMenuItem("Trace I/O panel")
        ToolStripMenuItem3 = New ToolStripSeparator()
        TargetsManagerPanelToolStripMenuItem = New ToolStripMenuItem("Targets manager panel")
        ToolStripSeparator5 = New ToolStripSeparator()
        mnuDockLayout = New ToolStripMenuItem("Dock layout")
        mnbtnToggleDocks = New ToolStripMenuItem("Toggle docks")
        tsmiDockOption1 = New ToolStripMenuItem("Dock option 1")
        tsmiDockOption2 = New ToolStripMenuItem("Dock option 2")
        optstrp_ShowItemList = New ToolStripMenuItem("Show item list")
        optstrp_PreviewResult = New ToolStripMenuItem("Preview result")
        ToolsToolStripMenuItem = New ToolStripMenuItem("&Tools")
        CommunicationsSettingsToolStripMenuItem = New ToolStripMenuItem("&Communications settings")
        GeneralSettingsToolStripMenuItem = New ToolStripMenuItem("&General settings")
        ToolStripSeparator2 = New ToolStripSeparator()
        FreezeToolStripMenuItem = New ToolStripMenuItem("Freeze")
        mnbtnButler = New ToolStripMenuItem("Butler")
        mnbtnWin = New ToolStripMenuItem("Win")
        HelpToolStripMenuItem = New ToolStripMenuItem("&Help")
        ContentsToolStripMenuItem = New ToolStripMenuItem("&Contents")
        IndexToolStripMenuItem = New ToolStripMenuItem("&Index")
        SearchToolStripMenuItem = New ToolStripMenuItem("&Search")
        ToolStripSeparator3 = New ToolStripSeparator()
        CheckForUpdatesToolStripMenuItem = New ToolStripMenuItem("Check for &updates")
        AboutToolStripMenuItem = New ToolStripMenuItem("&About...")
        FileToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {NewDocTSMI, OpenDocTSMI, SaveDocTSMI, SaveDocAsTSMI, PrintPreviewTSMI, CloseDocumentToolStripMenuItem, CloseAllDocumentsToolStripMenuItem, toolStripSeparator, ImportTargetsToolStripMenuItem, toolStripSeparator1, ExitToolStripMenuItem})
        ViewToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {InstantiateOwnShipDataPanelToolStripMenuItem, ObjectExplorerPanelToolStripMenuItem, OwnShipControlsPanelToolStripMenuItem, TraceIOPanelToolStripMenuItem, ToolStripMenuItem3, TargetsManagerPanelToolStripMenuItem, ToolStripSeparator5, mnuDockLayout, mnbtnToggleDocks, tsmiDockOption1, tsmiDockOption2, optstrp_ShowItemList, optstrp_PreviewResult})
        ToolsToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {CommunicationsSettingsToolStripMenuItem, GeneralSettingsToolStripMenuItem, ToolStripSeparator2, FreezeToolStripMenuItem, mnbtnButler, mnbtnWin})
        HelpToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {ContentsToolStripMenuItem, IndexToolStripMenuItem, SearchToolStripMenuItem, ToolStripSeparator3, CheckForUpdatesToolStripMenuItem, AboutToolStripMenuItem})
        EditToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {UndoTSMI, CutTSMI, CopyTSMI, PasteTSMI, SelectAllTSMI})
        MenuStrip1.Items.AddRange(New ToolStripItem() {FileToolStripMenuItem, EditToolStripMenuItem, ViewToolStripMenuItem, ToolsToolStripMenuItem, HelpToolStripMenuItem})
        MenuStrip1.Name = "MenuStrip1"
        mnuDockLayout.CheckOnClick = True
        FreezeToolStripMenuItem.CheckOnClick = True

        ' Tool bar
        ToolStrip1 = New ToolStrip()
        NewDocTSB = New ToolStripButton("New document")
        toolStripSeparator6 = New ToolStripSeparator()
        CommunicationsSettingsToolstripButton = New ToolStripButton("Communications settings")
        GeneralSettingsToolstripButton = New ToolStripButton("General settings")
        ToolStripSeparator11 = New ToolStripSeparator()
        CreateTargetsToolStripButton = New ToolStripButton("Create targets")
        mbtnAISClassA = New ToolStripButton("AIS class A")
        mbtnAISClassB = New ToolStripButton("AIS class B")
        mbtnAISSAR = New ToolStripButton("AIS SAR")
        mbtnAISBaseStation = New ToolStripButton("AIS base station")
        mbtnAISAtoN = New ToolStripButton("AIS AtoN")
        ToolStripSeparator4 = New ToolStripSeparator()
        LogFileToolStripButton = New ToolStripButton("Log file")
        tsbConnect = New ToolStripButton("Connect")
        btnStart = New ToolStripButton("Start")
        btnLoadSettings = New ToolStripButton("Load settings")
        ToolStripSeparator8 = New ToolStripSeparator()
        tsbDockLayout = New ToolStripButton("Dock layout")
        tsbToggleDocks = New ToolStripButton("Toggle docks")
        ToolStripSeparator13 = New ToolStripSeparator()
        tlbSeparatorAux1 = New ToolStripSeparator()
        tlbEditorControls = New ToolStripButton("Editor controls")
        toolStripSeparator7 = New ToolStripSeparator()
        HelpToolStripButton = New ToolStripButton("Help")
        ToolStrip1.Items.AddRange(New ToolStripItem() {NewDocTSB, toolStripSeparator6, CommunicationsSettingsToolstripButton, GeneralSettingsToolstripButton, ToolStripSeparator11, CreateTargetsToolStripButton, mbtnAISClassA, mbtnAISClassB, mbtnAISSAR, mbtnAISBaseStation, mbtnAISAtoN, ToolStripSeparator4, LogFileToolStripButton, tsbConnect, btnStart, btnLoadSettings, ToolStripSeparator8, tsbDockLayout, tsbToggleDocks, ToolStripSeparator13, tlbSeparatorAux1, tlbEditorControls, toolStripSeparator7, HelpToolStripButton})
        ToolStrip1.Name = "ToolStrip1"
        LogFileToolStripButton.CheckOnClick = True
        tsbConnect.CheckOnClick = True
        tlbSeparatorAux1.Visible = False
        tlbEditorControls.Visible = False

        ' Status bar
        StatusStrip1 = New StatusStrip()
        ssStatus = New ToolStripStatusLabel()
        statusSendBufferText = New ToolStripStatusLabel("Send buffer")
        statusSendBuffer = New ToolStripStatusLabel("0")
        statusBytesText = New ToolStripStatusLabel("Bytes")
        statusBytes = New ToolStripStatusLabel("0")
        ToolStripStatusLabelWPLPath = New ToolStripStatusLabel()
        tslDate = New ToolStripStatusLabel()
        tslTime = New ToolStripStatusLabel()
        ssStatus.Spring = True
        ssStatus.TextAlign = ContentAlignment.MiddleLeft
        StatusStrip1.Items.AddRange(New ToolStripItem() {ssStatus, statusSendBufferText, statusSendBuffer, statusBytesText, statusBytes, ToolStripStatusLabelWPLPath, tslDate, tslTime})
        StatusStrip1.Name = "StatusStrip1"

        ' Window (tab) context menu
        cmnuWindow = New ContextMenuStrip(_components)
        cmnuFloat = New ToolStripMenuItem("Float")
        cmnuDock = New ToolStripMenuItem("Dock")
        cmnuAutoHide = New ToolStripMenuItem("Auto hide")
        cmnuBar1 = New ToolStripSeparator()
        cmnuClose = New ToolStripMenuItem("Close")
        cmnuBar2 = New ToolStripSeparator()
        cmnuFreeze = New ToolStripMenuItem("Freeze")
        cmnuWindow.Items.AddRange(New ToolStripItem() {cmnuFloat, cmnuDock, cmnuAutoHide, cmnuBar1, cmnuClose, cmnuBar2, cmnuFreeze})
        cmnuWindow.Name = "cmnuWindow"

        ' Trace window context menu
        contextmenuTraceWindow = New ContextMenuStrip(_components)
        contextTraceMenuItemCut = New ToolStripMenuItem("Cut")
        contextTraceMenuItemCopy = New ToolStripMenuItem("Copy")
        contextTraceMenuItemPaste = New ToolStripMenuItem("Paste")
        contextTraceMenuItemSelectAll = New ToolStripMenuItem("Select all")
        contextTraceMenuItemClear = New ToolStripMenuItem("Clear")
        PauseTraceToolStripMenuItem = New ToolStripMenuItem("Pause trace")
        PauseTraceToolStripMenuItem.CheckOnClick = True
        contextmenuTraceWindow.Items.AddRange(New ToolStripItem() {contextTraceMenuItemCut, contextTraceMenuItemCopy, contextTraceMenuItemPaste, contextTraceMenuItemSelectAll, New ToolStripSeparator(), contextTraceMenuItemClear, PauseTraceToolStripMenuItem})
        contextmenuTraceWindow.Name = "contextmenuTraceWindow"

        ' Tree view context menu
        ContextMenuTreeview = New ContextMenuStrip(_components)
        trvMenuItemOpen = New ToolStripMenuItem("Open")
        trvMenuItemDelete = New ToolStripMenuItem("Delete")
        ContextMenuTreeview.Items.AddRange(New ToolStripItem() {trvMenuItemOpen, trvMenuItemDelete})

        HelpProvider1 = New HelpProvider()
        HelpProvider1.HelpNamespace = System.IO.Path.Combine(Application.StartupPath, My.Application.Info.AssemblyName & ".chm")
        ToolTip1 = New ToolTip(_components)
        OpenFileDialog1 = New OpenFileDialog()
        printDocument1 = New System.Drawing.Printing.PrintDocument()

        ' Own-ship controls (left)
        pnlControl = New Panel()
        FlowLayoutPanel2 = New FlowLayoutPanel()
        pnlGauges = New Panel()
        Label1 = New Label() : lblPosition = New Label()
        Label2 = New Label() : lblHDGGyro = New Label()
        Label3 = New Label() : lblCOG = New Label()
        Label4 = New Label() : lblSOG = New Label()
        Label5 = New Label() : lblUTCTime = New Label() : lblUTCDate = New Label()
        grpVelocityControl = New GroupBox()
        udVelocityControl = New NumericUpDown()
        trbVelocityControl = New TrackBar()
        lblSpeedUnits = New Label()
        grpCourseControl = New GroupBox()
        udCourseControl = New NumericUpDown()
        trbCourseControl = New TrackBar()
        grpAltitudeControl = New GroupBox()
        udAltitudeControl = New NumericUpDown()
        tbrAltitudeControl = New TrackBar()
        grpRudderControl = New GroupBox()
        udRudderControl = New NumericUpDown()
        trbRudder = New TrackBar()
        rbRudderCenter = New RadioButton()
        Panel3 = New Panel()
        btnGPS1 = New Button() : btnGPS2 = New Button() : btnHeading = New Button()
        btnVelocity = New Button() : btnOSD = New Button() : btnSounder = New Button()
        btnWeather = New Button() : btnCustom1 = New Button() : btnCustom2 = New Button()
        lblLoading = New Label()

        Dim gauge As Integer = 0
        For Each pair As Label() In New Label()() {New Label() {Label1, lblPosition}, New Label() {Label2, lblHDGGyro}, New Label() {Label3, lblCOG}, New Label() {Label4, lblSOG}, New Label() {Label5, lblUTCTime}}
            pair(0).SetBounds(4, 4 + gauge * 20, 70, 18)
            pair(1).SetBounds(76, 4 + gauge * 20, 130, 18)
            pnlGauges.Controls.AddRange(pair)
            gauge += 1
        Next
        Label1.Text = "Position" : Label2.Text = "HDG gyro" : Label3.Text = "COG" : Label4.Text = "SOG" : Label5.Text = "UTC"
        lblUTCDate.SetBounds(76, 4 + gauge * 20, 130, 18)
        pnlGauges.Controls.Add(lblUTCDate)
        pnlGauges.Size = New Size(210, 8 + (gauge + 1) * 20)
        pnlGauges.Name = "pnlGauges"

        Dim groups As GroupBox() = {grpVelocityControl, grpCourseControl, grpAltitudeControl, grpRudderControl}
        Dim numbers As NumericUpDown() = {udVelocityControl, udCourseControl, udAltitudeControl, udRudderControl}
        Dim bars As TrackBar() = {trbVelocityControl, trbCourseControl, tbrAltitudeControl, trbRudder}
        Dim captions As String() = {"Velocity", "Course", "Altitude", "Rudder", "Turn rate"}
        For i As Integer = 0 To groups.Length - 1
            groups(i).Text = captions(i)
            groups(i).Size = New Size(210, 72)
            numbers(i).SetBounds(8, 20, 70, 20)
            bars(i).SetBounds(84, 16, 120, 30)
            bars(i).TickStyle = TickStyle.None
            groups(i).Controls.Add(numbers(i))
            groups(i).Controls.Add(bars(i))
        Next
        udCourseControl.Maximum = 360
        trbCourseControl.Maximum = 360
        lblSpeedUnits.SetBounds(8, 46, 70, 18)
        grpVelocityControl.Controls.Add(lblSpeedUnits)
        rbRudderCenter.Text = "Rudder center"
        rbRudderCenter.SetBounds(8, 46, 190, 20)
        grpRudderControl.Controls.Add(rbRudderCenter)
        rbRudderCenter.BringToFront()

        Dim buttons As Button() = {btnGPS1, btnGPS2, btnHeading, btnVelocity, btnOSD, btnSounder, btnWeather, btnCustom1, btnCustom2}
        Dim buttonTexts As String() = {"GPS 1", "GPS 2", "Heading", "Velocity", "OSD", "Sounder", "Weather", "Custom 1", "Custom 2"}
        For i As Integer = 0 To buttons.Length - 1
            buttons(i).Text = buttonTexts(i)
            buttons(i).SetBounds(4 + (i Mod 3) * 68, 4 + (i \ 3) * 28, 66, 26)
            Panel3.Controls.Add(buttons(i))
        Next
        Panel3.Size = New Size(210, 92)
        Panel3.Name = "Panel3"

        RefreshNumericUpDown = New NumericUpDown()
        RefreshNumericUpDown.Minimum = 1
        RefreshNumericUpDown.Maximum = 709
        RefreshNumericUpDown.Width = 70
        RefreshNumericUpDown.Name = "RefreshNumericUpDown"
        ToolTip1.SetToolTip(RefreshNumericUpDown, "Refresh")

        lblLoading.Text = "Loading..."
        lblLoading.AutoSize = True
        lblLoading.Visible = False

        FlowLayoutPanel2.FlowDirection = FlowDirection.TopDown
        FlowLayoutPanel2.WrapContents = False
        FlowLayoutPanel2.AutoScroll = True
        FlowLayoutPanel2.Dock = DockStyle.Fill
        FlowLayoutPanel2.Controls.Add(pnlGauges)
        FlowLayoutPanel2.Controls.AddRange(groups)
        FlowLayoutPanel2.Controls.Add(Panel3)
        FlowLayoutPanel2.Controls.Add(RefreshNumericUpDown)
        FlowLayoutPanel2.Controls.Add(lblLoading)
        FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        pnlControl.Controls.Add(FlowLayoutPanel2)
        pnlControl.Dock = DockStyle.Left
        pnlControl.Width = 236
        pnlControl.Name = "pnlControl"

        ' Docking: the manager shows documents as tabs in this form; the trace window is docked at the
        ' bottom, the target data window at the right.
        SandDockManager1 = New TD.SandDock.SandDockManager(_components)
        SandDockManager1.OwnerForm = Me
        SandDockManager2 = New TD.SandDock.SandDockManager(_components)

        DockContainer1 = New TD.SandDock.DockContainer()
        wndTraceIO = New TD.SandDock.DockableWindow()
        rtbTrace = New RichTextBox()
        rtbTrace.Dock = DockStyle.Fill
        rtbTrace.ReadOnly = True
        rtbTrace.HideSelection = False
        rtbTrace.ContextMenuStrip = contextmenuTraceWindow
        rtbTrace.Name = "rtbTrace"
        wndTraceIO.Controls.Add(rtbTrace)
        wndTraceIO.Manager = SandDockManager1
        wndTraceIO.Name = "wndTraceIO"
        wndTraceIO.TabText = "Trace I/O"
        wndTraceIO.Text = wndTraceIO.TabText
        DockContainer1.Dock = DockStyle.Bottom
        DockContainer1.Height = 180
        DockContainer1.Name = "DockContainer1"
        DockContainer1.Controls.Add(wndTraceIO)

        DockContainer2 = New TD.SandDock.DockContainer()
        wndTarget = New TD.SandDock.DockableWindow()
        pnlTarget = New Panel()
        Dim targetCaptions As Label() = {lblAISClass, lblMMSI, lblCallSign, lblIMO, lblName, lblDraught, lblTypeOfShip, lblTypeOfCargo, lblPosDevice, lblDestination, lblETA, lblNavStatus, lblLatitude, lblLongitude, lblCOGtd, lblSOGtd, lblHDGtd}
        Dim captionTexts As String() = {"AIS class", "MMSI", "Call sign", "IMO", "Name", "Draught", "Type of ship", "Type of cargo", "Pos. device", "Destination", "ETA", "Nav. status", "Latitude", "Longitude", "COG", "SOG", "HDG"}
        For i As Integer = 0 To targetCaptions.Length - 1
            targetCaptions(i) = New Label()
            targetCaptions(i).Text = captionTexts(i)
            targetCaptions(i).SetBounds(4, 4 + i * 20, 84, 18)
            pnlTarget.Controls.Add(targetCaptions(i))
        Next
        lblAISClass = targetCaptions(0) : lblMMSI = targetCaptions(1) : lblCallSign = targetCaptions(2) : lblIMO = targetCaptions(3)
        lblName = targetCaptions(4) : lblDraught = targetCaptions(5) : lblTypeOfShip = targetCaptions(6) : lblTypeOfCargo = targetCaptions(7)
        lblPosDevice = targetCaptions(8) : lblDestination = targetCaptions(9) : lblETA = targetCaptions(10) : lblNavStatus = targetCaptions(11)
        lblLatitude = targetCaptions(12) : lblLongitude = targetCaptions(13) : lblCOGtd = targetCaptions(14) : lblSOGtd = targetCaptions(15) : lblHDGtd = targetCaptions(16)
        Dim targetValues As Label() = New Label(16) {}
        For i As Integer = 0 To targetValues.Length - 1
            targetValues(i) = New Label()
            targetValues(i).SetBounds(90, 4 + i * 20, 150, 18)
            pnlTarget.Controls.Add(targetValues(i))
        Next
        txtClass = targetValues(0) : txtDestMMSI = targetValues(1) : txtCallSign = targetValues(2) : txtIMO = targetValues(3)
        txtName = targetValues(4) : txtDraught = targetValues(5) : txtShiptype = targetValues(6) : txtCargoType = targetValues(7)
        txtPosDevice = targetValues(8) : txtDestination = targetValues(9) : txtEta = targetValues(10) : txtNavStatus = targetValues(11)
        txtLat = targetValues(12) : txtLong = targetValues(13) : txtMotion = targetValues(14) : txtSpeed = targetValues(15) : txtHeading = targetValues(16)
        pnlTarget.Dock = DockStyle.Fill
        pnlTarget.AutoScroll = True
        pnlTarget.Name = "pnlTarget"
        wndTarget.Controls.Add(pnlTarget)
        wndTarget.Manager = SandDockManager1
        wndTarget.Name = "wndTarget"
        wndTarget.TabText = "Target"
        wndTarget.Text = wndTarget.TabText
        DockContainer2.Dock = DockStyle.Right
        DockContainer2.Width = 260
        DockContainer2.Name = "DockContainer2"
        DockContainer2.Controls.Add(wndTarget)

        ' The form. Controls added later dock first: menu, tool bar and status bar take the edges,
        ' then the own-ship panel and the two dock containers.
        SuspendLayout()
        Controls.Add(DockContainer1)
        Controls.Add(DockContainer2)
        Controls.Add(pnlControl)
        Controls.Add(StatusStrip1)
        Controls.Add(ToolStrip1)
        Controls.Add(MenuStrip1)
        MainMenuStrip = MenuStrip1
        ClientSize = New Size(1084, 761)
        Name = ResourceStrings.StringTable.GetString(28142)
        Text = "AISTargetsCreator"
        ResumeLayout(False)
        PerformLayout()
    End Sub
End Class
