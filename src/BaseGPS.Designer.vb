Partial Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPortParameters As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblSpeed As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblEastWest As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
    Friend WithEvents tabSatellites As System.Windows.Forms.TabControl
    Friend WithEvents tabSatGPS As System.Windows.Forms.TabPage
    Friend WithEvents tabSatWAAS As System.Windows.Forms.TabPage

    ' Controls the code uses that have no declared counterpart.
    Friend WithEvents lblPortDetails As System.Windows.Forms.Label
    Friend WithEvents cmbSelectedPort As System.Windows.Forms.ComboBox
    Friend WithEvents txtLastSentence As System.Windows.Forms.TextBox
    Friend WithEvents rbFixedPosition As System.Windows.Forms.RadioButton
    Friend WithEvents btnLoadRoute As System.Windows.Forms.Button
    Friend WithEvents tbRouteFile As System.Windows.Forms.TextBox
    Friend WithEvents tbWaypointFile As System.Windows.Forms.TextBox
    Friend WithEvents chkLockLeft As System.Windows.Forms.CheckBox
    Friend WithEvents chkLockRight As System.Windows.Forms.CheckBox
    Friend WithEvents rbAltProfile As System.Windows.Forms.RadioButton
    Friend WithEvents lblAltStart As System.Windows.Forms.Label
    Friend WithEvents tbAltStart As System.Windows.Forms.TextBox
    Friend WithEvents lblAltEnd As System.Windows.Forms.Label
    Friend WithEvents tbAltEnd As System.Windows.Forms.TextBox
    Friend WithEvents tbAltCurrent As System.Windows.Forms.TextBox
    Friend WithEvents tbAltRouteFile As System.Windows.Forms.TextBox

    ' The general settings row (BridgeUtilities.GeneralSettingsTable.Rows(0)), read when the document loads.
    Private m_GeneralSettingsRow As dsSettings.dtGeneralSettingsRow

    Private _tabIndex As Integer

    ''' <summary>
    ''' Places a control in its parent. The main window finds some of this document's controls by
    ''' name (frmMain.SteeringPanelAndVelocity/.CourseAltitudeRudder): those names come from the string table, the others are the field names.
    ''' </summary>
    Private Sub Lay(ByVal parent As Control, ByVal c As Control, ByVal name As String, ByVal text As String, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer)
        c.Name = name
        If text IsNot Nothing Then c.Text = text
        ' Captions size to their text (fonts differ between platforms).
        If TypeOf c Is Label AndAlso text <> "" Then CType(c, Label).AutoSize = True
        c.Location = New System.Drawing.Point(x, y)
        c.Size = New System.Drawing.Size(w, h)
        c.TabIndex = _tabIndex
        _tabIndex += 1
        parent.Controls.Add(c)
    End Sub

    Private Sub Spin(ByVal n As NumericUpDown, ByVal min As Decimal, ByVal max As Decimal, ByVal places As Integer, ByVal value As Decimal)
        n.Minimum = min
        n.Maximum = max
        n.DecimalPlaces = places
        n.Increment = CDec(10 ^ -places)
        n.Value = value
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.GroupBox1 = New GroupBox() : Me.Label100 = New Label() : Me.lblSelectedPort = New Label()
        Me.cmbSelectedPort = New ComboBox() : Me.lblPortParameters = New Label() : Me.lblPortDetails = New Label()
        Me.btnStart = New Button() : Me.btnStop = New Button() : Me.Label26 = New Label() : Me.tbRudder = New TextBox()
        Me.GroupBox2 = New GroupBox() : Me.Label1 = New Label() : Me.DegreesInputBox1 = New MaskedTextBox()
        Me.Label2 = New Label() : Me.DegreesInputBox2 = New MaskedTextBox() : Me.Label3 = New Label() : Me.tbCourse = New TextBox()
        Me.lblSpeed = New Label() : Me.tbVelocity = New TextBox() : Me.txtLastSentence = New TextBox()
        Me.Label4 = New Label() : Me.tbAltitude = New TextBox() : Me.Label5 = New Label() : Me.DateTimePicker2 = New DateTimePicker()
        Me.Label6 = New Label() : Me.DateTimePicker1 = New DateTimePicker() : Me.Label7 = New Label() : Me.udUTCOffset = New NumericUpDown()
        Me.Label8 = New Label() : Me.udMagVar = New NumericUpDown() : Me.lblEastWest = New Label()
        Me.Label22 = New Label() : Me.tbDesc = New TextBox() : Me.Frame2 = New GroupBox()
        Me.rbNormal = New RadioButton() : Me.rbAuto = New RadioButton() : Me.rbNavigate = New RadioButton() : Me.rbFixedPosition = New RadioButton()
        Me.Label23 = New Label() : Me.udPosUpdate = New NumericUpDown() : Me.Label25 = New Label() : Me.tbInterval = New NumericUpDown()
        Me.Frame3 = New GroupBox() : Me.optFix0 = New RadioButton() : Me.optFix1 = New RadioButton() : Me.optFix2 = New RadioButton()
        Me.Label24 = New Label() : Me.tbSats = New NumericUpDown() : Me.Label13 = New Label() : Me.tbPdop = New NumericUpDown()
        Me.Label14 = New Label() : Me.tbHdop = New NumericUpDown() : Me.Label15 = New Label() : Me.vdopSpin = New NumericUpDown()
        Me.Label18 = New Label() : Me.tbHeight = New NumericUpDown()
        Me.gbSentences = New GroupBox() : Me.Label10 = New Label() : Me.Label11 = New Label()
        Me.chkGLL = New CheckBox() : Me.cmbGLLmode = New ComboBox() : Me.chkRMC = New CheckBox() : Me.cmbRMCmode = New ComboBox()
        Me.chkVTG = New CheckBox() : Me.cmbVTGmode = New ComboBox() : Me.chkGGA = New CheckBox() : Me.cmbGGAmode = New ComboBox()
        Me.chkZDA = New CheckBox() : Me.chkGSA = New CheckBox() : Me.chkGSV = New CheckBox() : Me.chkDTM = New CheckBox()
        Me.chkRMB = New CheckBox() : Me.cmbRMBmode = New ComboBox() : Me.chkXTE = New CheckBox() : Me.cmbXTEmode = New ComboBox()
        Me.lblStatus = New Label() : Me.cmbStatus = New ComboBox() : Me.chkChecksum = New CheckBox()
        Me.tabSatellites = New TabControl() : Me.tabSatGPS = New TabPage() : Me.tabSatWAAS = New TabPage()
        Me.chkGPS = New CheckedListBox() : Me.chkWAAS = New CheckedListBox()
        Me.Frame4 = New GroupBox() : Me.Label9 = New Label() : Me.tbBearing = New TextBox() : Me.lblDist = New Label() : Me.tbDist = New TextBox()
        Me.lblXTE = New Label() : Me.tbXTE = New TextBox() : Me.lblSteer = New Label() : Me.tbSteer = New TextBox()
        Me.chkLockLeft = New CheckBox() : Me.chkLockRight = New CheckBox() : Me.Label12 = New Label() : Me.tbRouteFile = New TextBox()
        Me.btnLoadRoute = New Button() : Me.Label17 = New Label() : Me.tbWaypointFile = New TextBox() : Me.lblScenarioRoute = New Label()
        Me.chkLoop = New CheckBox() : Me.chkTrackBack = New CheckBox()
        Me.grpAltitudeSimulation = New GroupBox() : Me.Label16 = New Label() : Me.Label19 = New Label() : Me.udAltIncreaseSeconds = New NumericUpDown()
        Me.Label20 = New Label() : Me.udAltLevelSeconds = New NumericUpDown() : Me.Label21 = New Label() : Me.udAltDecreaseSeconds = New NumericUpDown()
        Me.chkAltLoop = New CheckBox() : Me.Label27 = New Label() : Me.udAltIncreaseMetersMinute = New NumericUpDown()
        Me.Label28 = New Label() : Me.udAltDecreaseMetersMinute = New NumericUpDown() : Me.Label31 = New Label() : Me.rbAltProfile = New RadioButton()
        Me.lblAltStart = New Label() : Me.tbAltStart = New TextBox() : Me.lblAltEnd = New Label() : Me.tbAltEnd = New TextBox()
        Me.Label29 = New Label() : Me.tbAltCurrent = New TextBox() : Me.Label30 = New Label() : Me.tbAltRouteFile = New TextBox()
        Me.ContextMenuStrip1 = New ContextMenuStrip(Me._components) : Me.tsFloat = New ToolStripMenuItem() : Me.tsDock = New ToolStripMenuItem()
        Me.ToolStripSeparator1 = New ToolStripSeparator() : Me.tsClose = New ToolStripMenuItem()
        Me.ToolTip1 = New ToolTip(Me._components) : Me.OpenFileDialog1 = New OpenFileDialog()
        Me.SuspendLayout()

        'Port: the chosen port's name (the 8230 entry takes the UDP settings) and its settings
        Lay(Me, Me.GroupBox1, "GroupBox1", "Port", 3, 3, 400, 70)
        Lay(Me.GroupBox1, Me.Label100, "Label100", "Port", 6, 20, 40, 13)
        Lay(Me.GroupBox1, Me.lblSelectedPort, "lblSelectedPort", "", 50, 17, 120, 19)
        Me.lblSelectedPort.BorderStyle = BorderStyle.Fixed3D
        Lay(Me.GroupBox1, Me.cmbSelectedPort, "cmbSelectedPort", Nothing, 180, 16, 120, 21)
        Me.cmbSelectedPort.DropDownStyle = ComboBoxStyle.DropDownList
        Lay(Me.GroupBox1, Me.lblPortParameters, "lblPortParameters", "Settings", 6, 45, 40, 13)
        Lay(Me.GroupBox1, Me.lblPortDetails, "lblPortDetails", "", 50, 45, 340, 17)
        Lay(Me, Me.btnStart, "btnStart", "Start", 410, 8, 75, 25)
        Lay(Me, Me.btnStop, "btnStop", "Stop", 490, 8, 75, 25)
        Me.btnStop.Enabled = False
        Lay(Me, Me.Label26, "Label26", "Rudder", 410, 45, 45, 13)
        Lay(Me, Me.tbRudder, Localization.ColumnNames.GetString(19838), "0", 460, 42, 50, 20)

        'Position and motion (the steering panel writes speed, course and altitude here)
        Lay(Me, Me.GroupBox2, Localization.ColumnNames.GetString(7752), "Position", 3, 78, 400, 330)
        Lay(Me.GroupBox2, Me.Label1, "Label1", "Latitude", 6, 20, 70, 13)
        Lay(Me.GroupBox2, Me.DegreesInputBox1, Localization.ColumnNames.GetString(6458), Nothing, 80, 17, 120, 20)
        Lay(Me.GroupBox2, Me.Label2, "Label2", "Longitude", 6, 44, 70, 13)
        Lay(Me.GroupBox2, Me.DegreesInputBox2, Localization.ColumnNames.GetString(6386), Nothing, 80, 41, 120, 20)
        Lay(Me.GroupBox2, Me.Label3, "Label3", "Course", 6, 68, 70, 13)
        Lay(Me.GroupBox2, Me.tbCourse, Localization.ColumnNames.GetString(9372), Nothing, 80, 65, 60, 20)
        Lay(Me.GroupBox2, Me.lblSpeed, "lblSpeed", "Speed", 6, 92, 70, 13)
        Lay(Me.GroupBox2, Me.tbVelocity, Localization.ColumnNames.GetString(17848), Nothing, 80, 89, 60, 20)
        Lay(Me.GroupBox2, Me.txtLastSentence, "txtLastSentence", Nothing, 145, 89, 55, 20)
        Me.txtLastSentence.ReadOnly = True
        Me.txtLastSentence.TabStop = False
        Lay(Me.GroupBox2, Me.Label4, "Label4", "Altitude", 6, 116, 70, 13)
        Lay(Me.GroupBox2, Me.tbAltitude, Localization.ColumnNames.GetString(9392), Nothing, 80, 113, 60, 20)
        Lay(Me.GroupBox2, Me.Label5, "Label5", "Date", 210, 20, 60, 13)
        Lay(Me.GroupBox2, Me.DateTimePicker2, "DateTimePicker2", Nothing, 270, 17, 120, 20)
        Me.DateTimePicker2.Format = DateTimePickerFormat.Short
        Lay(Me.GroupBox2, Me.Label6, "Label6", "Time", 210, 44, 60, 13)
        Lay(Me.GroupBox2, Me.DateTimePicker1, "DateTimePicker1", Nothing, 270, 41, 120, 20)
        Me.DateTimePicker1.Format = DateTimePickerFormat.Time
        Me.DateTimePicker1.ShowUpDown = True
        Lay(Me.GroupBox2, Me.Label7, "Label7", "UTC offset", 210, 68, 60, 13)
        Lay(Me.GroupBox2, Me.udUTCOffset, "udUTCOffset", Nothing, 270, 65, 60, 20)
        ' The offset and the variation come from the general settings, so their ranges take any
        ' stored number (under the string-table stand-in the defaults are id numbers).
        Spin(Me.udUTCOffset, -100000D, 100000D, 2, 0D)
        Me.udUTCOffset.Increment = 0.25D
        Lay(Me.GroupBox2, Me.Label8, "Label8", "Variation", 210, 92, 60, 13)
        Lay(Me.GroupBox2, Me.udMagVar, "udMagVar", Nothing, 270, 89, 60, 20)
        Spin(Me.udMagVar, -100000D, 100000D, 1, 0D)
        Lay(Me.GroupBox2, Me.lblEastWest, "lblEastWest", "", 335, 91, 55, 17)
        Lay(Me.GroupBox2, Me.Label22, "Label22", "Description", 6, 140, 70, 13)
        Lay(Me.GroupBox2, Me.tbDesc, "tbDesc", Nothing, 80, 137, 310, 20)
        Lay(Me.GroupBox2, Me.Frame2, Localization.ColumnNames.GetString(10724), "Mode", 6, 163, 190, 66)
        Lay(Me.Frame2, Me.rbNormal, "rbNormal", "Normal", 8, 18, 85, 20)
        Lay(Me.Frame2, Me.rbAuto, Localization.ColumnNames.GetString(16326), "Auto", 95, 18, 85, 20)
        Lay(Me.Frame2, Me.rbNavigate, "rbNavigate", "Navigate", 8, 40, 85, 20)
        Lay(Me.Frame2, Me.rbFixedPosition, "rbFixedPosition", "Fixed", 95, 40, 85, 20)
        Me.rbNormal.Checked = True
        Lay(Me.GroupBox2, Me.Label23, "Label23", "Step (s)", 205, 170, 100, 13)
        Lay(Me.GroupBox2, Me.udPosUpdate, "udPosUpdate", Nothing, 320, 167, 70, 20)
        ' Timer.Interval must be at least 1 ms, so the position step has a 0.1 s floor.
        Spin(Me.udPosUpdate, 0.1D, 3600D, 1, 1D)
        Lay(Me.GroupBox2, Me.Label25, "Label25", "Interval (s)", 205, 196, 100, 13)
        Lay(Me.GroupBox2, Me.tbInterval, "tbInterval", Nothing, 320, 193, 70, 20)
        Spin(Me.tbInterval, 0D, 3600D, 1, 1D)
        Lay(Me.GroupBox2, Me.Frame3, "Frame3", "Fix", 6, 235, 388, 88)
        Lay(Me.Frame3, Me.optFix0, "optFix0", "GPS", 8, 16, 85, 20)
        Lay(Me.Frame3, Me.optFix1, "optFix1", "DGPS", 8, 38, 85, 20)
        Lay(Me.Frame3, Me.optFix2, "optFix2", "Estimated", 8, 60, 85, 20)
        Me.optFix0.Checked = True
        Lay(Me.Frame3, Me.Label24, "Label24", "Satellites", 100, 19, 60, 13)
        Lay(Me.Frame3, Me.tbSats, "tbSats", Nothing, 160, 16, 50, 20)
        Spin(Me.tbSats, 0D, 12D, 0, 8D)
        Lay(Me.Frame3, Me.Label18, "Label18", "Geoid", 100, 43, 60, 13)
        Lay(Me.Frame3, Me.tbHeight, "tbHeight", Nothing, 160, 40, 50, 20)
        Spin(Me.tbHeight, -999D, 9999D, 1, 0D)
        Lay(Me.Frame3, Me.Label13, "Label13", "PDOP", 225, 19, 45, 13)
        Lay(Me.Frame3, Me.tbPdop, "tbPdop", Nothing, 270, 16, 55, 20)
        Spin(Me.tbPdop, 0D, 99.9D, 1, 1.8D)
        Lay(Me.Frame3, Me.Label14, "Label14", "HDOP", 225, 43, 45, 13)
        Lay(Me.Frame3, Me.tbHdop, "tbHdop", Nothing, 270, 40, 55, 20)
        Spin(Me.tbHdop, 0D, 99.9D, 1, 1D)
        Lay(Me.Frame3, Me.Label15, "Label15", "VDOP", 225, 67, 45, 13)
        Lay(Me.Frame3, Me.vdopSpin, "vdopSpin", Nothing, 270, 64, 55, 20)
        Spin(Me.vdopSpin, 0D, 99.9D, 1, 1.5D)

        'Sentences: each ticked one is sent every interval, with its mode where it has one
        Lay(Me, Me.gbSentences, "gbSentences", "Sentences", 410, 70, 360, 150)
        Lay(Me.gbSentences, Me.Label10, "Label10", "Mode", 70, 14, 50, 13)
        Lay(Me.gbSentences, Me.Label11, "Label11", "Mode", 190, 14, 50, 13)
        Dim modes() As Object = {Localization.ColumnNames.GetString(5092), Localization.ColumnNames.GetString(18078)}
        Dim row As Integer = 0
        For Each pair As Object() In New Object()() {
                New Object() {Me.chkGLL, "GLL", Me.cmbGLLmode, Me.chkRMC, "RMC", Me.cmbRMCmode},
                New Object() {Me.chkVTG, "VTG", Me.cmbVTGmode, Me.chkGGA, "GGA", Me.cmbGGAmode},
                New Object() {Me.chkRMB, "RMB", Me.cmbRMBmode, Me.chkXTE, "XTE", Me.cmbXTEmode}}
            Lay(Me.gbSentences, CType(pair(0), Control), "chk" & CStr(pair(1)), CStr(pair(1)), 8, 30 + row * 25, 60, 20)
            Lay(Me.gbSentences, CType(pair(2), Control), "cmb" & CStr(pair(1)) & "mode", Nothing, 70, 29 + row * 25, 45, 21)
            Lay(Me.gbSentences, CType(pair(3), Control), "chk" & CStr(pair(4)), CStr(pair(4)), 128, 30 + row * 25, 60, 20)
            Lay(Me.gbSentences, CType(pair(5), Control), "cmb" & CStr(pair(4)) & "mode", Nothing, 190, 29 + row * 25, 45, 21)
            row += 1
        Next
        For Each c As ComboBox In New ComboBox() {Me.cmbGLLmode, Me.cmbRMCmode, Me.cmbVTGmode, Me.cmbRMBmode, Me.cmbXTEmode}
            c.DropDownStyle = ComboBoxStyle.DropDownList
            c.Items.AddRange(modes)
            c.SelectedIndex = 0
        Next
        ' The GGA fix qualities are the values the fix radio buttons give (ComposeTargetReport).
        Me.cmbGGAmode.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cmbGGAmode.Items.AddRange(New Object() {Localization.ColumnNames.GetString(8184), Localization.ColumnNames.GetString(11376), Localization.ColumnNames.GetString(16504)})
        Me.cmbGGAmode.SelectedIndex = 0
        Lay(Me.gbSentences, Me.chkZDA, "chkZDA", "ZDA", 250, 30, 55, 20)
        Lay(Me.gbSentences, Me.chkGSA, "chkGSA", "GSA", 250, 55, 55, 20)
        Lay(Me.gbSentences, Me.chkGSV, "chkGSV", "GSV", 250, 80, 55, 20)
        Lay(Me.gbSentences, Me.chkDTM, "chkDTM", "DTM", 305, 30, 50, 20)
        Lay(Me.gbSentences, Me.lblStatus, "lblStatus", "Status", 8, 110, 45, 13)
        Lay(Me.gbSentences, Me.cmbStatus, "cmbStatus", Nothing, 70, 106, 45, 21)
        Me.cmbStatus.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cmbStatus.Items.AddRange(New Object() {Localization.ColumnNames.GetString(5092), Localization.ColumnNames.GetString(17986)})
        Me.cmbStatus.SelectedIndex = 0
        Lay(Me.gbSentences, Me.chkChecksum, "chkChecksum", "Checksum", 128, 107, 90, 20)
        Me.chkGLL.Checked = True
        Me.chkRMC.Checked = True
        Me.chkChecksum.Checked = True

        'Satellites: the GPS page's text is the marker ComposeTargetReport compares with
        Lay(Me, Me.tabSatellites, "tabSatellites", Nothing, 410, 225, 360, 110)
        Me.tabSatGPS.Text = Localization.ColumnNames.GetString(9362)
        Me.tabSatWAAS.Text = "WAAS"
        Me.tabSatellites.TabPages.AddRange(New TabPage() {Me.tabSatGPS, Me.tabSatWAAS})
        Me.chkGPS.Dock = DockStyle.Fill
        Me.chkWAAS.Dock = DockStyle.Fill
        Me.chkGPS.MultiColumn = True
        Me.chkWAAS.MultiColumn = True
        Me.chkGPS.CheckOnClick = True
        Me.chkWAAS.CheckOnClick = True
        For prn As Integer = 1 To 51
            If prn <= 32 Then
                Me.chkGPS.Items.Add(prn.ToString("00"), prn <= 8)
            Else
                Me.chkWAAS.Items.Add(prn.ToString("00"))
            End If
        Next
        Me.tabSatGPS.Controls.Add(Me.chkGPS)
        Me.tabSatWAAS.Controls.Add(Me.chkWAAS)

        'Navigation: route, waypoint, bearing, range, cross-track error and steer
        Lay(Me, Me.Frame4, "Frame4", "Navigation", 410, 340, 360, 165)
        Lay(Me.Frame4, Me.Label9, "Label9", "Bearing", 8, 20, 55, 13)
        Lay(Me.Frame4, Me.tbBearing, "tbBearing", Nothing, 65, 17, 60, 20)
        Lay(Me.Frame4, Me.lblDist, "lblDist", "Range", 140, 20, 45, 13)
        Lay(Me.Frame4, Me.tbDist, "tbDist", Nothing, 190, 17, 60, 20)
        Lay(Me.Frame4, Me.lblXTE, "lblXTE", "XTE", 8, 44, 55, 13)
        Lay(Me.Frame4, Me.tbXTE, "tbXTE", Nothing, 65, 41, 60, 20)
        Lay(Me.Frame4, Me.lblSteer, "lblSteer", "Steer", 140, 44, 45, 13)
        Lay(Me.Frame4, Me.tbSteer, "tbSteer", Nothing, 190, 41, 30, 20)
        Lay(Me.Frame4, Me.chkLockLeft, "chkLockLeft", "L", 228, 42, 40, 20)
        Lay(Me.Frame4, Me.chkLockRight, "chkLockRight", "R", 270, 42, 40, 20)
        Lay(Me.Frame4, Me.Label12, "Label12", "Route", 8, 68, 55, 13)
        Lay(Me.Frame4, Me.tbRouteFile, "tbRouteFile", Nothing, 65, 65, 185, 20)
        Lay(Me.Frame4, Me.btnLoadRoute, "btnLoadRoute", "Load", 258, 63, 75, 23)
        Lay(Me.Frame4, Me.Label17, "Label17", "Waypoints", 8, 92, 55, 13)
        Lay(Me.Frame4, Me.tbWaypointFile, "tbWaypointFile", Nothing, 65, 89, 185, 20)
        Lay(Me.Frame4, Me.lblScenarioRoute, "lblScenarioRoute", "", 65, 113, 185, 17)
        Lay(Me.Frame4, Me.chkLoop, "chkLoop", "Loop", 8, 136, 70, 20)
        Lay(Me.Frame4, Me.chkTrackBack, "chkTrackBack", "Track back", 90, 136, 100, 20)

        'Altitude simulation: shown when the general settings turn it on (RefreshPositionDisplay)
        Lay(Me, Me.grpAltitudeSimulation, "grpAltitudeSimulation", "Altitude", 3, 412, 400, 120)
        Lay(Me.grpAltitudeSimulation, Me.Label16, "Label16", "Seconds", 8, 18, 70, 13)
        Lay(Me.grpAltitudeSimulation, Me.Label19, "Label19", "Climb", 80, 18, 45, 13)
        Lay(Me.grpAltitudeSimulation, Me.udAltIncreaseSeconds, "udAltIncreaseSeconds", Nothing, 125, 15, 60, 20)
        Lay(Me.grpAltitudeSimulation, Me.Label20, "Label20", "Level", 190, 18, 40, 13)
        Lay(Me.grpAltitudeSimulation, Me.udAltLevelSeconds, "udAltLevelSeconds", Nothing, 230, 15, 60, 20)
        Lay(Me.grpAltitudeSimulation, Me.Label21, "Label21", "Descent", 295, 18, 45, 13)
        Lay(Me.grpAltitudeSimulation, Me.udAltDecreaseSeconds, "udAltDecreaseSeconds", Nothing, 340, 15, 55, 20)
        Lay(Me.grpAltitudeSimulation, Me.Label27, "Label27", "m/min climb", 8, 44, 70, 13)
        Lay(Me.grpAltitudeSimulation, Me.udAltIncreaseMetersMinute, "udAltIncreaseMetersMinute", Nothing, 80, 41, 60, 20)
        Lay(Me.grpAltitudeSimulation, Me.Label28, "Label28", "descent", 145, 44, 50, 13)
        Lay(Me.grpAltitudeSimulation, Me.udAltDecreaseMetersMinute, "udAltDecreaseMetersMinute", Nothing, 195, 41, 60, 20)
        Lay(Me.grpAltitudeSimulation, Me.chkAltLoop, "chkAltLoop", "Loop", 270, 42, 60, 20)
        For Each n As NumericUpDown In New NumericUpDown() {Me.udAltIncreaseSeconds, Me.udAltLevelSeconds, Me.udAltDecreaseSeconds, Me.udAltIncreaseMetersMinute, Me.udAltDecreaseMetersMinute}
            Spin(n, 0D, 100000D, 0, 0D)
        Next
        Lay(Me.grpAltitudeSimulation, Me.Label31, "Label31", "Profile", 8, 70, 45, 13)
        Lay(Me.grpAltitudeSimulation, Me.rbAltProfile, "rbAltProfile", "", 55, 67, 20, 20)
        Lay(Me.grpAltitudeSimulation, Me.lblAltStart, "lblAltStart", "Start", 80, 70, 35, 13)
        Lay(Me.grpAltitudeSimulation, Me.tbAltStart, "tbAltStart", Nothing, 115, 67, 55, 20)
        Lay(Me.grpAltitudeSimulation, Me.lblAltEnd, "lblAltEnd", "End", 175, 70, 30, 13)
        Lay(Me.grpAltitudeSimulation, Me.tbAltEnd, "tbAltEnd", Nothing, 205, 67, 55, 20)
        Lay(Me.grpAltitudeSimulation, Me.Label29, "Label29", "Now", 265, 70, 30, 13)
        Lay(Me.grpAltitudeSimulation, Me.tbAltCurrent, "tbAltCurrent", Nothing, 295, 67, 55, 20)
        Lay(Me.grpAltitudeSimulation, Me.Label30, "Label30", "Route", 8, 96, 45, 13)
        Lay(Me.grpAltitudeSimulation, Me.tbAltRouteFile, "tbAltRouteFile", Nothing, 55, 93, 205, 20)
        Me.lblAltStart.Enabled = False
        Me.tbAltStart.Enabled = False
        Me.lblAltEnd.Enabled = False
        Me.tbAltEnd.Enabled = False

        'Tab context menu
        Me.ContextMenuStrip1.Items.AddRange(New ToolStripItem() {Me.tsFloat, Me.tsDock, Me.ToolStripSeparator1, Me.tsClose})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.tsFloat.Name = "tsFloat"
        Me.tsFloat.Text = "Float"
        Me.tsDock.Name = "tsDock"
        Me.tsDock.Text = "Dock"
        Me.tsClose.Name = "tsClose"
        Me.tsClose.Text = "Close"
        Me.ContextMenuStrip = Me.ContextMenuStrip1

        'Timers: position step, sentence interval, altitude (one tick a second)
        Me.PositionUpdateTimer.Interval = 1000
        Me.timerGPS.Interval = 1000
        Me.AltitudeSimulationTimer.Interval = 1000

        'BaseGPS: its Tag is the marker the main window tells GPS documents by
        Me.AutoScroll = True
        Me.Name = "BaseGPS"
        Me.Size = New System.Drawing.Size(780, 540)
        Me.Tag = Localization.ColumnNames.GetString(9362)
        Me.ResumeLayout(False)
        Me.PerformLayout()

        AddHandler Me.Load, AddressOf RefreshPositionDisplay
        AddHandler Me.Closing, AddressOf OnDockControlClosing
        AddHandler Me.btnStart.Click, AddressOf btnStart_Click
        AddHandler Me.btnStop.Click, AddressOf btnStop_Click
        AddHandler Me.PositionUpdateTimer.Tick, AddressOf ProcessRouteRows
        AddHandler Me.timerGPS.Tick, AddressOf ComposeTargetReport
        AddHandler Me.AltitudeSimulationTimer.Tick, AddressOf RunAltitudeAdjustment
        AddHandler Me.lblSelectedPort.TextChanged, AddressOf AppendPortDetails
        AddHandler Me.cmbSelectedPort.DropDown, AddressOf ListPorts
        AddHandler Me.cmbSelectedPort.SelectionChangeCommitted, AddressOf SelectPort
        AddHandler Me.DegreesInputBox1.Leave, AddressOf ProcessStatusMessage
        AddHandler Me.DegreesInputBox2.Leave, AddressOf ProcessCourseMessage
        AddHandler Me.DegreesInputBox1.Enter, AddressOf ClearSelection
        AddHandler Me.DegreesInputBox2.Enter, AddressOf ClearSecondarySelection
        AddHandler Me.DegreesInputBox1.KeyDown, AddressOf SuppressSpaceKey_KeyDown
        AddHandler Me.DegreesInputBox2.KeyDown, AddressOf SuppressSpaceKey_KeyDown
        AddHandler Me.lblEastWest.Click, AddressOf UpdateStatusLabel
        AddHandler Me.DateTimePicker2.ValueChanged, AddressOf RefreshDisplay
        AddHandler Me.udPosUpdate.ValueChanged, AddressOf UpdateTimerInterval
        AddHandler Me.tbInterval.ValueChanged, AddressOf UpdateDistanceDisplay
        AddHandler Me.chkLockLeft.CheckedChanged, AddressOf UncheckPairedFirst
        AddHandler Me.chkLockRight.CheckedChanged, AddressOf UncheckPairedSecond
        AddHandler Me.rbNormal.CheckedChanged, AddressOf OnModeChanged
        AddHandler Me.rbAltProfile.CheckedChanged, AddressOf OnModeChanged
        AddHandler Me.rbFixedPosition.CheckedChanged, AddressOf OnSourceChanged
        AddHandler Me.rbNormal.Click, AddressOf OnSendClicked
        AddHandler Me.rbAuto.Click, AddressOf OnSendClicked
        AddHandler Me.rbNavigate.Click, AddressOf OnSendClicked
        AddHandler Me.btnLoadRoute.Click, AddressOf LoadNamedRoute
        AddHandler Me.chkAltLoop.CheckedChanged, AddressOf ReadInputs
        AddHandler Me.tsDock.Click, AddressOf OpenDocumentWindow
        AddHandler Me.tsFloat.Click, Sub() Me.OpenFloating()
        AddHandler Me.tsClose.Click, Sub() Me.Close()
    End Sub

    ''' <summary>
    ''' The ports to choose from: UDP, then the serial ports of BridgeUtilities.PortCollection.
    ''' </summary>
    Private Sub ListPorts(ByVal sender As Object, ByVal e As EventArgs)
        cmbSelectedPort.Items.Clear()
        cmbSelectedPort.Items.Add(ResourceStrings.StringTable.GetString(8230))
        For Each port As System.IO.Ports.SerialPort In BridgeUtilities.PortCollection
            cmbSelectedPort.Items.Add(port.PortName)
        Next
    End Sub

    Private Sub SelectPort(ByVal sender As Object, ByVal e As EventArgs)
        lblSelectedPort.Text = CStr(cmbSelectedPort.SelectedItem)
    End Sub

    ''' <summary>
    ''' Load route: the route named in tbRouteFile (its dtRoute rows) becomes the document's route.
    ''' </summary>
    Private Sub LoadNamedRoute(ByVal sender As Object, ByVal e As EventArgs)
        _pendingText = tbRouteFile.Text
        lblScenarioRoute.Text = _pendingText
        LoadRoutes()
    End Sub
End Class
