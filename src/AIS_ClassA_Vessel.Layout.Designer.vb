Partial Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    ' A nonzero value makes each position step advance by the timer interval instead of the
    ' time measured since the last step.
    Friend WithEvents TimeStepNumericUpDown As System.Windows.Forms.NumericUpDown
    ' Picks the TTM units field.
    Friend WithEvents chkCpaEnabled As System.Windows.Forms.CheckBox

    ' Other names the code uses for the controls above; InitializeComponent points each at its
    ' control (PointAliases).
    Private TextBoxMMSI, txtMMSI, TextBoxIMO, txtIMO, TextBoxCallSign, udCSign, TextBoxVesselName, udShipName, TargetNameTextBox As System.Windows.Forms.TextBox
    Private TextBoxDestination, txtDestination, TextBoxDraught, txtDraught, TextBoxDimensionA, TextBoxDimensionB, TextBoxDimensionC, TextBoxDimensionD, udShipSize_1, udShipSize_2, udShipSize_3, udShipSize_4 As System.Windows.Forms.TextBox
    Private TextBoxCOG, udCOG, lblCRS, TargetIdTextBox, TextBoxSOG, txtSOG, lblSPD, TextBoxHeading, txtHeading, ReferenceIdTextBox As System.Windows.Forms.TextBox
    Private NumericUpDownROT, udROT, RateNumericUpDown, NumericUpDownMessage1Interval, NumericUpDownMessage5Interval As System.Windows.Forms.NumericUpDown
    Private ComboBoxNavStatus, ComboBoxShipType, cmbVesselType, ComboBoxCargoType, cmbCargoType, ComboBoxPositionDevice, cmbTypeEPFS, ComboBoxPositionAccuracy, ugMaxForecast, LinkTargetComboBox As System.Windows.Forms.ComboBox
    Private CheckBoxRAIM, CheckBoxOwnShip, SyncTabsCheckBox, CheckBoxSpecialManeuver, chkManoeuvre, CheckBoxNoTargetId, chkROT_NotAvailable, AutoRateCheckBox, CheckBoxMessage1, CheckBoxMessage5, chkCPA_AIS_Vessel, LinkTargetCheckBox As System.Windows.Forms.CheckBox
    Private MaskedTextBoxLatitude, mtbLatitude, LatitudeMaskedTextBox, lblPosRate, MaskedTextBoxLongitude, mtbLongitude, LongitudeMaskedTextBox, lblBoW As System.Windows.Forms.MaskedTextBox
    Private DateTimePickerETA As System.Windows.Forms.DateTimePicker
    Private PortUsed, cbSerialPorts, LabelPort, LabelPortSettings As System.Windows.Forms.Label
    Private dtLblCur As System.Windows.Forms.Button
    Private tmrPositionUpdate, tmrPosition, autopostimer, tmrReport, tmrStatus, tmrStaticData, tmrPortRead, tmrRoute As System.Windows.Forms.Timer

    ' Controls shared with the update dialog and the Class B vessel use the same string-table ids
    ' for their names and captions; the ids 174, 246, 794 and 894 are what SyncDocumentTabs looks
    ' up in the other Class A documents.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
        Me.grpMessageData = New System.Windows.Forms.GroupBox()
        Me.grpMessage5 = New System.Windows.Forms.GroupBox()
        Me.grpVoyageData = New System.Windows.Forms.GroupBox()
        Me.grpShipData = New System.Windows.Forms.GroupBox()
        Me.grpMessage1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.lblMMSI = New System.Windows.Forms.Label()
        Me.tbMMSI = New System.Windows.Forms.TextBox()
        Me.lblIMOnumber = New System.Windows.Forms.Label()
        Me.tbIMOnumber = New System.Windows.Forms.TextBox()
        Me.lblCallSign = New System.Windows.Forms.Label()
        Me.tbCallSign = New System.Windows.Forms.TextBox()
        Me.lblTypeOfShip = New System.Windows.Forms.Label()
        Me.cmbTypeOfShip = New System.Windows.Forms.ComboBox()
        Me.lblTypeOfCargo = New System.Windows.Forms.Label()
        Me.cmbTypeOfCargo = New System.Windows.Forms.ComboBox()
        Me.lblPositionDevice = New System.Windows.Forms.Label()
        Me.cmbPositionDevice = New System.Windows.Forms.ComboBox()
        Me.lblPositionAccuracy = New System.Windows.Forms.Label()
        Me.cmbPositionAccuracy = New System.Windows.Forms.ComboBox()
        Me.lblDimA = New System.Windows.Forms.Label()
        Me.lblDimB = New System.Windows.Forms.Label()
        Me.lblDimC = New System.Windows.Forms.Label()
        Me.lblDimD = New System.Windows.Forms.Label()
        Me.tbDimA = New System.Windows.Forms.TextBox()
        Me.tbDimB = New System.Windows.Forms.TextBox()
        Me.tbDimC = New System.Windows.Forms.TextBox()
        Me.tbDimD = New System.Windows.Forms.TextBox()
        Me.pnlDimensions = New System.Windows.Forms.Panel()
        Me.lblDraught = New System.Windows.Forms.Label()
        Me.tbDraught = New System.Windows.Forms.TextBox()
        Me.chkRAIM = New System.Windows.Forms.CheckBox()
        Me.chkOwnShip = New System.Windows.Forms.CheckBox()
        Me.lblDestination = New System.Windows.Forms.Label()
        Me.tbDestination = New System.Windows.Forms.TextBox()
        Me.lblETA = New System.Windows.Forms.Label()
        Me.dtpETA = New System.Windows.Forms.DateTimePicker()
        Me.chkMsg5Xmit = New System.Windows.Forms.CheckBox()
        Me.tbIntervalMessage5 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DegreesInputBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DegreesInputBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.lblCOG = New System.Windows.Forms.Label()
        Me.tbCOG = New System.Windows.Forms.TextBox()
        Me.lblSOG = New System.Windows.Forms.Label()
        Me.tbSOG = New System.Windows.Forms.TextBox()
        Me.lblHDG = New System.Windows.Forms.Label()
        Me.tbHDG = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.tbROT = New System.Windows.Forms.NumericUpDown()
        Me.chkNoTI = New System.Windows.Forms.CheckBox()
        Me.lblNavStatus = New System.Windows.Forms.Label()
        Me.cmbNavStatus = New System.Windows.Forms.ComboBox()
        Me.chkSpecManInd = New System.Windows.Forms.CheckBox()
        Me.chkMsg1Xmit = New System.Windows.Forms.CheckBox()
        Me.tbIntervalMessage1 = New System.Windows.Forms.NumericUpDown()
        Me.TimeStepNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.chkCpaEnabled = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblAISPort = New System.Windows.Forms.Label()
        Me.lblAISPortParameters = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblRadarPort = New System.Windows.Forms.Label()
        Me.lblRadarPortparameters = New System.Windows.Forms.Label()
        Me.chkLinkGPS = New System.Windows.Forms.CheckBox()
        Me.cmbGPS = New System.Windows.Forms.ComboBox()
        Me.chkChecksum = New System.Windows.Forms.CheckBox()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me._components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuspendLayout()
        '
        'grpMessageData: message 5 (ship and voyage data) above message 1 (navigation data)
        '
        Me.grpMessageData.Controls.Add(Me.grpMessage5)
        Me.grpMessageData.Controls.Add(Me.grpMessage1)
        Me.grpMessageData.Location = New System.Drawing.Point(3, 3)
        Me.grpMessageData.Name = Localization.ColumnNames.C9sNMtkrno(174)
        Me.grpMessageData.Size = New System.Drawing.Size(719, 372)
        Me.grpMessageData.Text = Localization.ColumnNames.C9sNMtkrno(206)
        Me.grpMessage5.Controls.Add(Me.grpVoyageData)
        Me.grpMessage5.Controls.Add(Me.grpShipData)
        Me.grpMessage5.Location = New System.Drawing.Point(6, 20)
        Me.grpMessage5.Name = Localization.ColumnNames.C9sNMtkrno(246)
        Me.grpMessage5.Size = New System.Drawing.Size(707, 214)
        Me.grpMessage5.Text = Localization.ColumnNames.C9sNMtkrno(272)
        '
        'grpShipData
        '
        Me.grpShipData.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblIMOnumber, Me.tbIMOnumber, Me.lblName, Me.tbName, Me.chkOwnShip, Me.lblCallSign, Me.tbCallSign, Me.lblTypeOfShip, Me.cmbTypeOfShip, Me.lblMMSI, Me.tbMMSI, Me.lblTypeOfCargo, Me.cmbTypeOfCargo, Me.lblPositionDevice, Me.cmbPositionDevice, Me.lblPositionAccuracy, Me.cmbPositionAccuracy, Me.chkRAIM, Me.lblDimA, Me.tbDimA, Me.lblDimB, Me.tbDimB, Me.lblDimC, Me.tbDimC, Me.lblDimD, Me.tbDimD, Me.pnlDimensions, Me.lblDraught, Me.tbDraught})
        Me.grpShipData.Location = New System.Drawing.Point(7, 19)
        Me.grpShipData.Name = Localization.ColumnNames.C9sNMtkrno(794)
        Me.grpShipData.Size = New System.Drawing.Size(518, 189)
        Me.grpShipData.Text = Localization.ColumnNames.C9sNMtkrno(820)
        Me.SetLabel(Me.lblIMOnumber, 3, 15, 4034, 4062)
        Me.SetBox(Me.tbIMOnumber, 6, 32, 86, 4086, 9)
        Me.SetLabel(Me.lblName, 95, 15, 4184, 4202)
        Me.SetBox(Me.tbName, 98, 32, 205, 4234, 20)
        Me.tbName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.chkOwnShip.AutoSize = True
        Me.chkOwnShip.Location = New System.Drawing.Point(190, 11)
        Me.chkOwnShip.Name = Localization.ColumnNames.C9sNMtkrno(894)
        Me.chkOwnShip.Text = Localization.ColumnNames.C9sNMtkrno(918)
        Me.SetLabel(Me.lblCallSign, 3, 55, 4112, 4138)
        Me.SetBox(Me.tbCallSign, 6, 72, 86, 4160, 7)
        Me.tbCallSign.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SetLabel(Me.lblTypeOfShip, 95, 55, 2296, 2326)
        Me.cmbTypeOfShip.Items.AddRange(New Object() {Localization.ColumnNames.C9sNMtkrno(2762), Localization.ColumnNames.C9sNMtkrno(2794), Localization.ColumnNames.C9sNMtkrno(2824), Localization.ColumnNames.C9sNMtkrno(2878), Localization.ColumnNames.C9sNMtkrno(2924), Localization.ColumnNames.C9sNMtkrno(2968), Localization.ColumnNames.C9sNMtkrno(3042), Localization.ColumnNames.C9sNMtkrno(3112), Localization.ColumnNames.C9sNMtkrno(3198), Localization.ColumnNames.C9sNMtkrno(3266), Localization.ColumnNames.C9sNMtkrno(3312), Localization.ColumnNames.C9sNMtkrno(3360), Localization.ColumnNames.C9sNMtkrno(3406), Localization.ColumnNames.C9sNMtkrno(3452), Localization.ColumnNames.C9sNMtkrno(3472), Localization.ColumnNames.C9sNMtkrno(3510), Localization.ColumnNames.C9sNMtkrno(3530), Localization.ColumnNames.C9sNMtkrno(3550), Localization.ColumnNames.C9sNMtkrno(3586), Localization.ColumnNames.C9sNMtkrno(3662), Localization.ColumnNames.C9sNMtkrno(3724), Localization.ColumnNames.C9sNMtkrno(3752), Localization.ColumnNames.C9sNMtkrno(3780), Localization.ColumnNames.C9sNMtkrno(3828), Localization.ColumnNames.C9sNMtkrno(3878), Localization.ColumnNames.C9sNMtkrno(3920), Localization.ColumnNames.C9sNMtkrno(3954), Localization.ColumnNames.C9sNMtkrno(3980), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""})
        Me.SetCombo(Me.cmbTypeOfShip, 98, 72, 205, 4004)
        Me.SetLabel(Me.lblMMSI, 3, 95, 1354, 1372)
        Me.SetBox(Me.tbMMSI, 6, 112, 86, 1338, 9)
        Me.SetLabel(Me.lblTypeOfCargo, 95, 95, 2234, 2266)
        Me.cmbTypeOfCargo.Items.AddRange(New Object() {Localization.ColumnNames.C9sNMtkrno(1792), Localization.ColumnNames.C9sNMtkrno(2354), Localization.ColumnNames.C9sNMtkrno(2420), Localization.ColumnNames.C9sNMtkrno(2486), Localization.ColumnNames.C9sNMtkrno(2552), Localization.ColumnNames.C9sNMtkrno(2618), Localization.ColumnNames.C9sNMtkrno(2646), Localization.ColumnNames.C9sNMtkrno(2674), Localization.ColumnNames.C9sNMtkrno(2702), Localization.ColumnNames.C9sNMtkrno(2054)})
        Me.SetCombo(Me.cmbTypeOfCargo, 98, 111, 264, 2730)
        Me.SetLabel(Me.lblPositionDevice, 3, 140, 1720, 1758)
        Me.cmbPositionDevice.Items.AddRange(New Object() {Localization.ColumnNames.C9sNMtkrno(1792), Localization.ColumnNames.C9sNMtkrno(1826), Localization.ColumnNames.C9sNMtkrno(1844), Localization.ColumnNames.C9sNMtkrno(1870), Localization.ColumnNames.C9sNMtkrno(1904), Localization.ColumnNames.C9sNMtkrno(1930), Localization.ColumnNames.C9sNMtkrno(1954), Localization.ColumnNames.C9sNMtkrno(2000), Localization.ColumnNames.C9sNMtkrno(2028), Localization.ColumnNames.C9sNMtkrno(2054), "", ""})
        Me.SetCombo(Me.cmbPositionDevice, 7, 156, 129, 2082)
        Me.SetLabel(Me.lblPositionAccuracy, 139, 140, 1640, 1682)
        Me.cmbPositionAccuracy.Items.AddRange(New Object() {Localization.ColumnNames.C9sNMtkrno(2120), Localization.ColumnNames.C9sNMtkrno(2156)})
        Me.SetCombo(Me.cmbPositionAccuracy, 142, 156, 115, 2192)
        Me.chkRAIM.AutoSize = True
        Me.chkRAIM.Location = New System.Drawing.Point(279, 158)
        Me.chkRAIM.Name = Localization.ColumnNames.C9sNMtkrno(950)
        Me.chkRAIM.Text = Localization.ColumnNames.C9sNMtkrno(968)
        Me.SetLabel(Me.lblDimA, 306, 16, 1478, 1496)
        Me.SetBox(Me.tbDimA, 309, 31, 54, 1546, 4)
        Me.SetLabel(Me.lblDimB, 373, 16, 1438, 1456)
        Me.SetBox(Me.tbDimB, 374, 31, 54, 1610, 4)
        Me.SetLabel(Me.lblDimC, 306, 55, 1398, 1416)
        Me.SetBox(Me.tbDimC, 309, 73, 54, 1518, 3)
        Me.SetLabel(Me.lblDimD, 371, 55, 1298, 1316)
        Me.SetBox(Me.tbDimD, 374, 73, 54, 1572, 3)
        Me.pnlDimensions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDimensions.Location = New System.Drawing.Point(437, 73)
        Me.pnlDimensions.Name = Localization.ColumnNames.C9sNMtkrno(1220)
        Me.pnlDimensions.Size = New System.Drawing.Size(55, 80)
        Me.SetLabel(Me.lblDraught, 434, 16, 842, 866)
        Me.SetBox(Me.tbDraught, 442, 32, 54, 1088, 10)
        '
        'grpVoyageData, with the message 5 switch and interval
        '
        Me.grpVoyageData.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblDestination, Me.tbDestination, Me.lblETA, Me.dtpETA, Me.chkMsg5Xmit, Me.tbIntervalMessage5})
        Me.grpVoyageData.Location = New System.Drawing.Point(531, 19)
        Me.grpVoyageData.Name = Localization.ColumnNames.C9sNMtkrno(472)
        Me.grpVoyageData.Size = New System.Drawing.Size(167, 189)
        Me.grpVoyageData.Text = Localization.ColumnNames.C9sNMtkrno(502)
        Me.SetLabel(Me.lblDestination, 6, 16, 666, 698)
        Me.SetBox(Me.tbDestination, 7, 31, 151, 724, 20)
        Me.tbDestination.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SetLabel(Me.lblETA, 6, 57, 528, 544)
        Me.dtpETA.CustomFormat = Localization.ColumnNames.C9sNMtkrno(554)
        Me.dtpETA.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpETA.Location = New System.Drawing.Point(9, 73)
        Me.dtpETA.Name = Localization.ColumnNames.C9sNMtkrno(596)
        Me.dtpETA.ShowUpDown = True
        Me.dtpETA.Size = New System.Drawing.Size(149, 21)
        Me.chkMsg5Xmit.AutoSize = True
        Me.chkMsg5Xmit.Checked = True
        Me.chkMsg5Xmit.Location = New System.Drawing.Point(9, 110)
        Me.chkMsg5Xmit.Name = "chkMsg5Xmit"
        Me.SetInterval(Me.tbIntervalMessage5, 9, 136, 10)
        '
        'grpMessage1: position and navigation data
        '
        Me.grpMessage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.DegreesInputBox1, Me.Label2, Me.DegreesInputBox2, Me.lblCOG, Me.tbCOG, Me.lblSOG, Me.tbSOG, Me.lblHDG, Me.tbHDG, Me.Label100, Me.tbROT, Me.chkNoTI, Me.lblNavStatus, Me.cmbNavStatus, Me.chkSpecManInd, Me.chkMsg1Xmit, Me.tbIntervalMessage1, Me.TimeStepNumericUpDown, Me.chkCpaEnabled})
        Me.grpMessage1.Location = New System.Drawing.Point(6, 238)
        Me.grpMessage1.Name = "grpMessage1"
        Me.grpMessage1.Size = New System.Drawing.Size(707, 126)
        Me.SetLabel(Me.Label1, 7, 16, 6758, 6774)
        Me.SetLabel(Me.Label2, 7, 56, 6720, 6736)
        Me.DegreesInputBox1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.DegreesInputBox1.Location = New System.Drawing.Point(7, 32)
        Me.DegreesInputBox1.Mask = Localization.ColumnNames.GetString(6422)
        Me.DegreesInputBox1.Name = Localization.ColumnNames.GetString(6458)
        Me.DegreesInputBox1.Size = New System.Drawing.Size(158, 21)
        Me.DegreesInputBox2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.DegreesInputBox2.Location = New System.Drawing.Point(7, 72)
        Me.DegreesInputBox2.Mask = Localization.ColumnNames.GetString(8010)
        Me.DegreesInputBox2.Name = Localization.ColumnNames.GetString(6386)
        Me.DegreesInputBox2.Size = New System.Drawing.Size(158, 21)
        Me.SetLabel(Me.lblCOG, 180, 16, 6588, 6604)
        Me.SetBox(Me.tbCOG, 183, 32, 59, 6666, 5)
        Me.SetLabel(Me.lblSOG, 250, 16, 6562, 6578)
        Me.SetBox(Me.tbSOG, 253, 32, 59, 6614, 5)
        Me.SetLabel(Me.lblHDG, 180, 56, 6494, 6510)
        Me.SetBox(Me.tbHDG, 183, 72, 59, 6520, 3)
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(250, 56)
        Me.Label100.Name = "Label100"
        Me.tbROT.Location = New System.Drawing.Point(253, 72)
        Me.tbROT.Maximum = 709
        Me.tbROT.Minimum = -709
        Me.tbROT.Name = "tbROT"
        Me.tbROT.Size = New System.Drawing.Size(59, 21)
        Me.tbROT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chkNoTI.AutoSize = True
        Me.chkNoTI.Location = New System.Drawing.Point(253, 98)
        Me.chkNoTI.Name = "chkNoTI"
        Me.lblNavStatus.AutoSize = True
        Me.lblNavStatus.Location = New System.Drawing.Point(330, 16)
        Me.lblNavStatus.Name = "lblNavStatus"
        ' The items are the navigational status codes 0 to 15 themselves.
        For navStatus As Integer = 0 To 15
            Me.cmbNavStatus.Items.Add(CStr(navStatus))
        Next
        Me.SetCombo(Me.cmbNavStatus, 333, 32, 60, 0)
        Me.cmbNavStatus.Name = "cmbNavStatus"
        Me.chkSpecManInd.AutoSize = True
        Me.chkSpecManInd.Location = New System.Drawing.Point(333, 72)
        Me.chkSpecManInd.Name = "chkSpecManInd"
        Me.chkSpecManInd.ThreeState = True
        Me.chkMsg1Xmit.AutoSize = True
        Me.chkMsg1Xmit.Checked = True
        Me.chkMsg1Xmit.Location = New System.Drawing.Point(540, 16)
        Me.chkMsg1Xmit.Name = "chkMsg1Xmit"
        Me.SetInterval(Me.tbIntervalMessage1, 540, 42, 2)
        Me.TimeStepNumericUpDown.Name = "TimeStepNumericUpDown"
        Me.TimeStepNumericUpDown.Visible = False
        Me.chkCpaEnabled.Name = "chkCpaEnabled"
        Me.chkCpaEnabled.Visible = False
        '
        'GroupBox1: ports, GPS link and transmission
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label3, Me.lblAISPort, Me.lblAISPortParameters, Me.Label22, Me.lblRadarPort, Me.lblRadarPortparameters, Me.chkLinkGPS, Me.cmbGPS, Me.chkChecksum, Me.btnStart, Me.btnStop})
        Me.GroupBox1.Location = New System.Drawing.Point(3, 380)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(719, 100)
        Me.SetLabel(Me.Label3, 7, 20, 11252, 7510)
        Me.SetLabel(Me.lblAISPort, 70, 18, 7610, 0)
        Me.SetLabel(Me.lblAISPortParameters, 70, 40, 7566, 0)
        Me.SetLabel(Me.Label22, 250, 20, 11236, 7726)
        Me.SetLabel(Me.lblRadarPort, 320, 18, 7682, 7682)
        Me.SetLabel(Me.lblRadarPortparameters, 320, 40, 7634, 0)
        ' The port labels are boxes; a click on one offers the UDP link and the serial ports.
        For Each portLabel As System.Windows.Forms.Label In New System.Windows.Forms.Label() {Me.lblAISPort, Me.lblRadarPort}
            portLabel.AutoSize = False
            portLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            portLabel.Size = New System.Drawing.Size(150, 19)
        Next
        Me.chkLinkGPS.AutoSize = True
        Me.chkLinkGPS.Location = New System.Drawing.Point(7, 68)
        Me.chkLinkGPS.Name = Localization.ColumnNames.GetString(7088)
        Me.chkLinkGPS.Text = Localization.ColumnNames.GetString(7112)
        Me.SetCombo(Me.cmbGPS, 110, 66, 130, 0)
        Me.cmbGPS.Enabled = False
        Me.cmbGPS.Name = "cmbGPS"
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.Checked = True
        Me.chkChecksum.Location = New System.Drawing.Point(320, 68)
        Me.chkChecksum.Name = Localization.ColumnNames.GetString(7394)
        Me.chkChecksum.Text = Localization.ColumnNames.GetString(7420)
        Me.btnStart.Location = New System.Drawing.Point(560, 20)
        Me.btnStart.Name = Localization.ColumnNames.GetString(7532)
        Me.btnStart.Size = New System.Drawing.Size(70, 23)
        Me.btnStart.Text = Localization.ColumnNames.GetString(7552)
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(640, 20)
        Me.btnStop.Name = Localization.ColumnNames.GetString(7460)
        Me.btnStop.Size = New System.Drawing.Size(70, 23)
        Me.btnStop.Text = Localization.ColumnNames.GetString(7478)
        '
        'btnCancel, btnSave
        '
        Me.btnCancel.Location = New System.Drawing.Point(540, 488)
        Me.btnCancel.Name = Localization.ColumnNames.C9sNMtkrno(4280)
        Me.btnCancel.Size = New System.Drawing.Size(88, 23)
        Me.btnCancel.Text = Localization.ColumnNames.C9sNMtkrno(4302)
        Me.btnSave.Location = New System.Drawing.Point(634, 488)
        Me.btnSave.Name = Localization.ColumnNames.C9sNMtkrno(4384)
        Me.btnSave.Size = New System.Drawing.Size(88, 23)
        Me.btnSave.Text = Localization.ColumnNames.C9sNMtkrno(4402)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFloat, Me.tsDock, Me.ToolStripSeparator1, Me.tsClose})
        Me.ContextMenuStrip1.Name = Localization.ColumnNames.C9sNMtkrno(4486)
        Me.tsFloat.Name = Localization.ColumnNames.C9sNMtkrno(4524)
        Me.tsFloat.Text = Localization.ColumnNames.C9sNMtkrno(4542)
        Me.tsDock.Name = Localization.ColumnNames.C9sNMtkrno(4570)
        Me.tsDock.Text = Localization.ColumnNames.C9sNMtkrno(4586)
        Me.ToolStripSeparator1.Name = Localization.ColumnNames.C9sNMtkrno(4612)
        Me.tsClose.Name = Localization.ColumnNames.C9sNMtkrno(4654)
        Me.tsClose.Text = Localization.ColumnNames.C9sNMtkrno(4672)
        '
        'Timers: position step, message 1, message 5, radar sentences
        '
        Me.PositionUpdateTimer.Interval = 1000
        Me.timerMessage1.Interval = 2000
        Me.timerMessage5.Interval = 10000
        Me.timerRadar.Interval = 1000
        '
        'AIS_ClassA_Vessel; a new target keeps the tab text that HandleVesselLoad tests for.
        '
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.grpMessageData)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font(Localization.ColumnNames.C9sNMtkrno(4700), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "AIS_ClassA_Vessel"
        ' Marks the Class A documents (SyncDocumentTabs); GPS documents carry 9362.
        Me.Tag = Localization.ColumnNames.GetString(7988)
        Me.Size = New System.Drawing.Size(725, 520)
        Me.TabText = Localization.ColumnNames.GetString(4878)
        Me.Text = Me.TabText
        Me.ResumeLayout(False)
        PointAliases()
        WireHandlers()
    End Sub

    Private Sub SetLabel(ByVal label As System.Windows.Forms.Label, ByVal x As Integer, ByVal y As Integer, ByVal nameId As Integer, ByVal textId As Integer)
        label.AutoSize = True
        label.Location = New System.Drawing.Point(x, y)
        label.Name = Localization.ColumnNames.C9sNMtkrno(nameId)
        If textId <> 0 Then label.Text = Localization.ColumnNames.C9sNMtkrno(textId)
    End Sub

    Private Sub SetBox(ByVal box As System.Windows.Forms.TextBox, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal nameId As Integer, ByVal maxLength As Integer)
        box.Location = New System.Drawing.Point(x, y)
        box.MaxLength = maxLength
        box.Name = Localization.ColumnNames.C9sNMtkrno(nameId)
        box.Size = New System.Drawing.Size(width, 21)
    End Sub

    Private Sub SetCombo(ByVal combo As System.Windows.Forms.ComboBox, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal nameId As Integer)
        combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        combo.Location = New System.Drawing.Point(x, y)
        If nameId <> 0 Then combo.Name = Localization.ColumnNames.C9sNMtkrno(nameId)
        combo.Size = New System.Drawing.Size(width, 23)
    End Sub

    ' Message intervals in seconds, 1 to 600.
    Private Sub SetInterval(ByVal interval As System.Windows.Forms.NumericUpDown, ByVal x As Integer, ByVal y As Integer, ByVal seconds As Integer)
        interval.Location = New System.Drawing.Point(x, y)
        interval.Minimum = 1
        interval.Maximum = 600
        interval.Value = seconds
        interval.Size = New System.Drawing.Size(60, 21)
    End Sub

    Private Sub PointAliases()
        TextBoxMMSI = tbMMSI : txtMMSI = tbMMSI
        TextBoxIMO = tbIMOnumber : txtIMO = tbIMOnumber
        TextBoxCallSign = tbCallSign : udCSign = tbCallSign
        TextBoxVesselName = tbName : udShipName = tbName
        TextBoxDestination = tbDestination : txtDestination = tbDestination
        TextBoxDraught = tbDraught : txtDraught = tbDraught
        TextBoxDimensionA = tbDimA : TextBoxDimensionB = tbDimB : TextBoxDimensionC = tbDimC : TextBoxDimensionD = tbDimD
        udShipSize_1 = tbDimA : udShipSize_2 = tbDimB : udShipSize_3 = tbDimC : udShipSize_4 = tbDimD
        TextBoxCOG = tbCOG : udCOG = tbCOG : lblCRS = tbCOG
        TextBoxSOG = tbSOG : txtSOG = tbSOG : lblSPD = tbSOG
        TextBoxHeading = tbHDG : txtHeading = tbHDG
        NumericUpDownROT = tbROT : udROT = tbROT : RateNumericUpDown = tbROT
        NumericUpDownMessage1Interval = tbIntervalMessage1 : NumericUpDownMessage5Interval = tbIntervalMessage5
        ComboBoxNavStatus = cmbNavStatus
        ComboBoxShipType = cmbTypeOfShip : cmbVesselType = cmbTypeOfShip
        ComboBoxCargoType = cmbTypeOfCargo : cmbCargoType = cmbTypeOfCargo
        ComboBoxPositionDevice = cmbPositionDevice : cmbTypeEPFS = cmbPositionDevice
        ComboBoxPositionAccuracy = cmbPositionAccuracy : ugMaxForecast = cmbPositionAccuracy
        DateTimePickerETA = dtpETA
        CheckBoxRAIM = chkRAIM
        CheckBoxOwnShip = chkOwnShip : SyncTabsCheckBox = chkOwnShip
        CheckBoxSpecialManeuver = chkSpecManInd : chkManoeuvre = chkSpecManInd
        ' "No TI": no turn information, the rate-of-turn-not-available switch.
        CheckBoxNoTargetId = chkNoTI : chkROT_NotAvailable = chkNoTI : AutoRateCheckBox = chkNoTI
        CheckBoxMessage1 = chkMsg1Xmit : CheckBoxMessage5 = chkMsg5Xmit
        ' Its value is passed on as the send path's append-checksum flag.
        chkCPA_AIS_Vessel = chkChecksum
        MaskedTextBoxLatitude = DegreesInputBox1 : mtbLatitude = DegreesInputBox1 : lblPosRate = DegreesInputBox1
        MaskedTextBoxLongitude = DegreesInputBox2 : mtbLongitude = DegreesInputBox2 : lblBoW = DegreesInputBox2
        ' The GPS link copies the own ship's course, heading (= course), speed and position.
        LinkTargetCheckBox = chkLinkGPS : LinkTargetComboBox = cmbGPS
        TargetIdTextBox = tbCOG : ReferenceIdTextBox = tbHDG : TargetNameTextBox = tbSOG
        LatitudeMaskedTextBox = DegreesInputBox1 : LongitudeMaskedTextBox = DegreesInputBox2
        ' AIS port (owner tag 7988) and radar port (7998) with their parameter labels.
        PortUsed = lblAISPort : cbSerialPorts = lblAISPortParameters
        LabelPort = lblRadarPort : LabelPortSettings = lblRadarPortparameters
        ' Enabled only while transmitting.
        dtLblCur = btnStop
        tmrPositionUpdate = PositionUpdateTimer : tmrPosition = PositionUpdateTimer
        autopostimer = timerMessage1 : tmrReport = timerMessage1
        tmrStatus = timerMessage5 : tmrStaticData = timerMessage5
        tmrPortRead = timerRadar : tmrRoute = timerRadar
    End Sub

    Private Sub WireHandlers()
        AddHandler btnStart.Click, AddressOf btnStart_Click
        AddHandler btnStop.Click, AddressOf btnStop_Click
        AddHandler btnSave.Click, AddressOf HandleVesselLoad
        AddHandler btnCancel.Click, AddressOf OnCloseRequested
        AddHandler tsClose.Click, AddressOf OnCloseRequested
        AddHandler tsDock.Click, AddressOf OnOpenWindowRequested
        AddHandler tsFloat.Click, Sub(sender As Object, e As EventArgs) Me.OpenFloating()
        AddHandler lblAISPort.TextChanged, AddressOf HandlePortRead
        AddHandler lblRadarPort.TextChanged, AddressOf ReadSerialData
        AddHandler lblAISPort.Click, AddressOf OnPortLabelClick
        AddHandler lblRadarPort.Click, AddressOf OnPortLabelClick
        AddHandler PositionUpdateTimer.Tick, Sub(sender As Object, e As EventArgs) UpdateTargetFromRoute()
        AddHandler timerMessage1.Tick, AddressOf BuildPositionReport
        AddHandler timerMessage5.Tick, AddressOf BuildStaticDataReport
        AddHandler timerRadar.Tick, AddressOf SendPositionReport
        AddHandler chkOwnShip.CheckedChanged, AddressOf OnTabSelected
        AddHandler chkLinkGPS.CheckedChanged, AddressOf OnDocumentActivated2
        AddHandler cmbGPS.SelectedIndexChanged, AddressOf OnDockStateChanged
        AddHandler chkNoTI.CheckedChanged, AddressOf OnAutoHideToggled
        AddHandler DegreesInputBox1.Enter, AddressOf OnPrimaryTimerStop
        AddHandler DegreesInputBox2.Enter, AddressOf OnSecondaryTimerStop
        AddHandler DegreesInputBox1.Validated, AddressOf OnRefreshTick2
        AddHandler DegreesInputBox2.Validated, AddressOf OnStatusRefresh
        For Each box As System.Windows.Forms.Control In New System.Windows.Forms.Control() {tbMMSI, tbIMOnumber, tbCOG, tbSOG, tbHDG, tbDraught, tbDimA, tbDimB, tbDimC, tbDimD}
            AddHandler box.KeyDown, AddressOf OnSpaceKeyDown
        Next
    End Sub

End Class
