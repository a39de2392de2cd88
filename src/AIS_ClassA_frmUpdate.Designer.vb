Partial Class AIS_ClassA_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AIS_ClassA_frmUpdate))
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
        Me.grpMessageData = New System.Windows.Forms.GroupBox()
        Me.grpMessage5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chkTtm = New System.Windows.Forms.CheckBox()
        Me.chkTll = New System.Windows.Forms.CheckBox()
        Me.grpVoyageData = New System.Windows.Forms.GroupBox()
        Me.lblEta = New System.Windows.Forms.Label()
        Me.dtpEta = New System.Windows.Forms.DateTimePicker()
        Me.lblDestination = New System.Windows.Forms.Label()
        Me.tbDestination = New System.Windows.Forms.TextBox()
        Me.grpShipData = New System.Windows.Forms.GroupBox()
        Me.lblDraught = New System.Windows.Forms.Label()
        Me.chkOwnShip = New System.Windows.Forms.CheckBox()
        Me.chkRaim = New System.Windows.Forms.CheckBox()
        Me.tbDraught = New System.Windows.Forms.TextBox()
        Me.pnlDimensions = New System.Windows.Forms.Panel()
        Me.lblDimD = New System.Windows.Forms.Label()
        Me.tbMmsi = New System.Windows.Forms.TextBox()
        Me.lblMmsi = New System.Windows.Forms.Label()
        Me.lblDimC = New System.Windows.Forms.Label()
        Me.lblDimB = New System.Windows.Forms.Label()
        Me.lblDimA = New System.Windows.Forms.Label()
        Me.tbDimC = New System.Windows.Forms.TextBox()
        Me.tbDimA = New System.Windows.Forms.TextBox()
        Me.tbDimD = New System.Windows.Forms.TextBox()
        Me.tbDimB = New System.Windows.Forms.TextBox()
        Me.lblPositionAccuracy = New System.Windows.Forms.Label()
        Me.lblPositionDevice = New System.Windows.Forms.Label()
        Me.cmbPositionDevice = New System.Windows.Forms.ComboBox()
        Me.cmbPositionAccuracy = New System.Windows.Forms.ComboBox()
        Me.lblTypeOfCargo = New System.Windows.Forms.Label()
        Me.lblTypeOfShip = New System.Windows.Forms.Label()
        Me.cmbTypeOfCargo = New System.Windows.Forms.ComboBox()
        Me.cmbTypeOfShip = New System.Windows.Forms.ComboBox()
        Me.lblImoNumber = New System.Windows.Forms.Label()
        Me.tbImoNumber = New System.Windows.Forms.TextBox()
        Me.lblCallSign = New System.Windows.Forms.Label()
        Me.tbCallSign = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me._components)
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.grpMessageData.SuspendLayout()
        Me.grpMessage5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.grpVoyageData.SuspendLayout()
        Me.grpShipData.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpMessageData
        '
        Me.grpMessageData.Controls.Add(Me.grpMessage5)
        Me.grpMessageData.Location = New System.Drawing.Point(3, 3)
        Me.grpMessageData.Name = Localization.ColumnNames.C9sNMtkrno(174)
        Me.grpMessageData.Size = New System.Drawing.Size(719, 261)
        Me.grpMessageData.TabIndex = 6
        Me.grpMessageData.TabStop = False
        Me.grpMessageData.Text = Localization.ColumnNames.C9sNMtkrno(206)
        '
        'grpMessage5
        '
        Me.grpMessage5.Controls.Add(Me.GroupBox7)
        Me.grpMessage5.Controls.Add(Me.grpVoyageData)
        Me.grpMessage5.Controls.Add(Me.grpShipData)
        Me.grpMessage5.Location = New System.Drawing.Point(6, 27)
        Me.grpMessage5.Name = Localization.ColumnNames.C9sNMtkrno(246)
        Me.grpMessage5.Size = New System.Drawing.Size(707, 214)
        Me.grpMessage5.TabIndex = 19
        Me.grpMessage5.TabStop = False
        Me.grpMessage5.Text = Localization.ColumnNames.C9sNMtkrno(272)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkTtm)
        Me.GroupBox7.Controls.Add(Me.chkTll)
        Me.GroupBox7.Location = New System.Drawing.Point(531, 133)
        Me.GroupBox7.Name = Localization.ColumnNames.C9sNMtkrno(348)
        Me.GroupBox7.Size = New System.Drawing.Size(167, 75)
        Me.GroupBox7.TabIndex = 23
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = Localization.ColumnNames.C9sNMtkrno(370)
        Me.GroupBox7.Visible = False
        '
        'chkTtm
        '
        Me.chkTtm.AutoSize = True
        Me.chkTtm.Location = New System.Drawing.Point(86, 31)
        Me.chkTtm.Name = Localization.ColumnNames.C9sNMtkrno(420)
        Me.chkTtm.Size = New System.Drawing.Size(51, 19)
        Me.chkTtm.TabIndex = 2
        Me.chkTtm.Text = Localization.ColumnNames.C9sNMtkrno(436)
        Me.chkTtm.UseVisualStyleBackColor = True
        '
        'chkTll
        '
        Me.chkTll.AutoSize = True
        Me.chkTll.Location = New System.Drawing.Point(19, 31)
        Me.chkTll.Name = Localization.ColumnNames.C9sNMtkrno(446)
        Me.chkTll.Size = New System.Drawing.Size(47, 19)
        Me.chkTll.TabIndex = 1
        Me.chkTll.Text = Localization.ColumnNames.C9sNMtkrno(462)
        Me.chkTll.UseVisualStyleBackColor = True
        '
        'grpVoyageData
        '
        Me.grpVoyageData.Controls.Add(Me.lblEta)
        Me.grpVoyageData.Controls.Add(Me.dtpEta)
        Me.grpVoyageData.Controls.Add(Me.lblDestination)
        Me.grpVoyageData.Controls.Add(Me.tbDestination)
        Me.grpVoyageData.Location = New System.Drawing.Point(531, 19)
        Me.grpVoyageData.Name = Localization.ColumnNames.C9sNMtkrno(472)
        Me.grpVoyageData.Size = New System.Drawing.Size(167, 108)
        Me.grpVoyageData.TabIndex = 1
        Me.grpVoyageData.TabStop = False
        Me.grpVoyageData.Text = Localization.ColumnNames.C9sNMtkrno(502)
        '
        'lblEta
        '
        Me.lblEta.AutoSize = True
        Me.lblEta.Location = New System.Drawing.Point(6, 57)
        Me.lblEta.Name = Localization.ColumnNames.C9sNMtkrno(528)
        Me.lblEta.Size = New System.Drawing.Size(29, 15)
        Me.lblEta.TabIndex = 8
        Me.lblEta.Text = Localization.ColumnNames.C9sNMtkrno(544)
        '
        'dtpEta
        '
        Me.dtpEta.CustomFormat = Localization.ColumnNames.C9sNMtkrno(554)
        Me.dtpEta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEta.Location = New System.Drawing.Point(9, 73)
        Me.dtpEta.Name = Localization.ColumnNames.C9sNMtkrno(596)
        Me.dtpEta.ShowUpDown = True
        Me.dtpEta.Size = New System.Drawing.Size(149, 21)
        Me.dtpEta.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.dtpEta, Localization.ColumnNames.C9sNMtkrno(612))
        '
        'lblDestination
        '
        Me.lblDestination.AutoSize = True
        Me.lblDestination.Location = New System.Drawing.Point(6, 16)
        Me.lblDestination.Name = Localization.ColumnNames.C9sNMtkrno(666)
        Me.lblDestination.Size = New System.Drawing.Size(69, 15)
        Me.lblDestination.TabIndex = 4
        Me.lblDestination.Text = Localization.ColumnNames.C9sNMtkrno(698)
        '
        'tbDestination
        '
        Me.tbDestination.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbDestination.Location = New System.Drawing.Point(7, 31)
        Me.tbDestination.MaxLength = 20
        Me.tbDestination.Name = Localization.ColumnNames.C9sNMtkrno(724)
        Me.tbDestination.Size = New System.Drawing.Size(151, 21)
        Me.tbDestination.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.tbDestination, Localization.ColumnNames.C9sNMtkrno(754))
        '
        'grpShipData
        '
        Me.grpShipData.Controls.Add(Me.lblDraught)
        Me.grpShipData.Controls.Add(Me.chkOwnShip)
        Me.grpShipData.Controls.Add(Me.chkRaim)
        Me.grpShipData.Controls.Add(Me.tbDraught)
        Me.grpShipData.Controls.Add(Me.pnlDimensions)
        Me.grpShipData.Controls.Add(Me.lblDimD)
        Me.grpShipData.Controls.Add(Me.tbMmsi)
        Me.grpShipData.Controls.Add(Me.lblMmsi)
        Me.grpShipData.Controls.Add(Me.lblDimC)
        Me.grpShipData.Controls.Add(Me.lblDimB)
        Me.grpShipData.Controls.Add(Me.lblDimA)
        Me.grpShipData.Controls.Add(Me.tbDimC)
        Me.grpShipData.Controls.Add(Me.tbDimA)
        Me.grpShipData.Controls.Add(Me.tbDimD)
        Me.grpShipData.Controls.Add(Me.tbDimB)
        Me.grpShipData.Controls.Add(Me.lblPositionAccuracy)
        Me.grpShipData.Controls.Add(Me.lblPositionDevice)
        Me.grpShipData.Controls.Add(Me.cmbPositionDevice)
        Me.grpShipData.Controls.Add(Me.cmbPositionAccuracy)
        Me.grpShipData.Controls.Add(Me.lblTypeOfCargo)
        Me.grpShipData.Controls.Add(Me.lblTypeOfShip)
        Me.grpShipData.Controls.Add(Me.cmbTypeOfCargo)
        Me.grpShipData.Controls.Add(Me.cmbTypeOfShip)
        Me.grpShipData.Controls.Add(Me.lblImoNumber)
        Me.grpShipData.Controls.Add(Me.tbImoNumber)
        Me.grpShipData.Controls.Add(Me.lblCallSign)
        Me.grpShipData.Controls.Add(Me.tbCallSign)
        Me.grpShipData.Controls.Add(Me.lblName)
        Me.grpShipData.Controls.Add(Me.tbName)
        Me.grpShipData.Location = New System.Drawing.Point(7, 19)
        Me.grpShipData.Name = Localization.ColumnNames.C9sNMtkrno(794)
        Me.grpShipData.Size = New System.Drawing.Size(518, 189)
        Me.grpShipData.TabIndex = 0
        Me.grpShipData.TabStop = False
        Me.grpShipData.Text = Localization.ColumnNames.C9sNMtkrno(820)
        '
        'lblDraught
        '
        Me.lblDraught.AutoSize = True
        Me.lblDraught.Location = New System.Drawing.Point(434, 16)
        Me.lblDraught.Name = Localization.ColumnNames.C9sNMtkrno(842)
        Me.lblDraught.Size = New System.Drawing.Size(80, 15)
        Me.lblDraught.TabIndex = 10
        Me.lblDraught.Text = Localization.ColumnNames.C9sNMtkrno(866)
        '
        'chkOwnShip
        '
        Me.chkOwnShip.AutoSize = True
        Me.chkOwnShip.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkOwnShip.Location = New System.Drawing.Point(190, 11)
        Me.chkOwnShip.Name = Localization.ColumnNames.C9sNMtkrno(894)
        Me.chkOwnShip.Size = New System.Drawing.Size(113, 19)
        Me.chkOwnShip.TabIndex = 25
        Me.chkOwnShip.Text = Localization.ColumnNames.C9sNMtkrno(918)
        Me.chkOwnShip.UseVisualStyleBackColor = True
        Me.chkOwnShip.Visible = False
        '
        'chkRaim
        '
        Me.chkRaim.AutoSize = True
        Me.chkRaim.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRaim.Location = New System.Drawing.Point(279, 158)
        Me.chkRaim.Name = Localization.ColumnNames.C9sNMtkrno(950)
        Me.chkRaim.Size = New System.Drawing.Size(92, 19)
        Me.chkRaim.TabIndex = 24
        Me.chkRaim.Text = Localization.ColumnNames.C9sNMtkrno(968)
        Me.ToolTip1.SetToolTip(Me.chkRaim, Localization.ColumnNames.C9sNMtkrno(994))
        Me.chkRaim.UseVisualStyleBackColor = True
        '
        'tbDraught
        '
        Me.tbDraught.Location = New System.Drawing.Point(442, 32)
        Me.tbDraught.MaxLength = 10
        Me.tbDraught.Name = Localization.ColumnNames.C9sNMtkrno(1088)
        Me.tbDraught.Size = New System.Drawing.Size(54, 21)
        Me.tbDraught.TabIndex = 9
        Me.tbDraught.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tbDraught, Localization.ColumnNames.C9sNMtkrno(1110))
        '
        'pnlDimensions
        '
        Me.pnlDimensions.BackgroundImage = CType(resources.GetObject(Localization.ColumnNames.C9sNMtkrno(1158)), System.Drawing.Image)
        Me.pnlDimensions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDimensions.Location = New System.Drawing.Point(437, 73)
        Me.pnlDimensions.Name = Localization.ColumnNames.C9sNMtkrno(1220)
        Me.pnlDimensions.Size = New System.Drawing.Size(55, 80)
        Me.pnlDimensions.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.pnlDimensions, Localization.ColumnNames.C9sNMtkrno(1250))
        '
        'lblDimD
        '
        Me.lblDimD.AutoSize = True
        Me.lblDimD.Location = New System.Drawing.Point(371, 55)
        Me.lblDimD.Name = Localization.ColumnNames.C9sNMtkrno(1298)
        Me.lblDimD.Size = New System.Drawing.Size(64, 15)
        Me.lblDimD.TabIndex = 23
        Me.lblDimD.Text = Localization.ColumnNames.C9sNMtkrno(1316)
        '
        'tbMmsi
        '
        Me.tbMmsi.Location = New System.Drawing.Point(6, 112)
        Me.tbMmsi.MaxLength = 9
        Me.tbMmsi.Name = Localization.ColumnNames.C9sNMtkrno(1338)
        Me.tbMmsi.Size = New System.Drawing.Size(86, 21)
        Me.tbMmsi.TabIndex = 0
        '
        'lblMmsi
        '
        Me.lblMmsi.AutoSize = True
        Me.lblMmsi.Location = New System.Drawing.Point(3, 95)
        Me.lblMmsi.Name = Localization.ColumnNames.C9sNMtkrno(1354)
        Me.lblMmsi.Size = New System.Drawing.Size(86, 15)
        Me.lblMmsi.TabIndex = 1
        Me.lblMmsi.Text = Localization.ColumnNames.C9sNMtkrno(1372)
        '
        'lblDimC
        '
        Me.lblDimC.AutoSize = True
        Me.lblDimC.Location = New System.Drawing.Point(306, 55)
        Me.lblDimC.Name = Localization.ColumnNames.C9sNMtkrno(1398)
        Me.lblDimC.Size = New System.Drawing.Size(63, 15)
        Me.lblDimC.TabIndex = 22
        Me.lblDimC.Text = Localization.ColumnNames.C9sNMtkrno(1416)
        '
        'lblDimB
        '
        Me.lblDimB.AutoSize = True
        Me.lblDimB.Location = New System.Drawing.Point(373, 16)
        Me.lblDimB.Name = Localization.ColumnNames.C9sNMtkrno(1438)
        Me.lblDimB.Size = New System.Drawing.Size(63, 15)
        Me.lblDimB.TabIndex = 21
        Me.lblDimB.Text = Localization.ColumnNames.C9sNMtkrno(1456)
        '
        'lblDimA
        '
        Me.lblDimA.AutoSize = True
        Me.lblDimA.Location = New System.Drawing.Point(306, 16)
        Me.lblDimA.Name = Localization.ColumnNames.C9sNMtkrno(1478)
        Me.lblDimA.Size = New System.Drawing.Size(62, 15)
        Me.lblDimA.TabIndex = 20
        Me.lblDimA.Text = Localization.ColumnNames.C9sNMtkrno(1496)
        '
        'tbDimC
        '
        Me.tbDimC.Location = New System.Drawing.Point(309, 73)
        Me.tbDimC.Name = Localization.ColumnNames.C9sNMtkrno(1518)
        Me.tbDimC.Size = New System.Drawing.Size(54, 21)
        Me.tbDimC.TabIndex = 19
        Me.tbDimC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tbDimC, Localization.ColumnNames.C9sNMtkrno(1534))
        '
        'tbDimA
        '
        Me.tbDimA.Location = New System.Drawing.Point(309, 31)
        Me.tbDimA.Name = Localization.ColumnNames.C9sNMtkrno(1546)
        Me.tbDimA.Size = New System.Drawing.Size(54, 21)
        Me.tbDimA.TabIndex = 18
        Me.tbDimA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tbDimA, Localization.ColumnNames.C9sNMtkrno(1562))
        '
        'tbDimD
        '
        Me.tbDimD.Location = New System.Drawing.Point(374, 73)
        Me.tbDimD.Name = Localization.ColumnNames.C9sNMtkrno(1572)
        Me.tbDimD.Size = New System.Drawing.Size(54, 21)
        Me.tbDimD.TabIndex = 17
        Me.tbDimD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tbDimD, Localization.ColumnNames.C9sNMtkrno(1588))
        '
        'tbDimB
        '
        Me.tbDimB.Location = New System.Drawing.Point(374, 31)
        Me.tbDimB.Name = Localization.ColumnNames.C9sNMtkrno(1610)
        Me.tbDimB.Size = New System.Drawing.Size(54, 21)
        Me.tbDimB.TabIndex = 16
        Me.tbDimB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tbDimB, Localization.ColumnNames.C9sNMtkrno(1626))
        '
        'lblPositionAccuracy
        '
        Me.lblPositionAccuracy.AutoSize = True
        Me.lblPositionAccuracy.Location = New System.Drawing.Point(139, 140)
        Me.lblPositionAccuracy.Name = Localization.ColumnNames.C9sNMtkrno(1640)
        Me.lblPositionAccuracy.Size = New System.Drawing.Size(102, 15)
        Me.lblPositionAccuracy.TabIndex = 15
        Me.lblPositionAccuracy.Text = Localization.ColumnNames.C9sNMtkrno(1682)
        '
        'lblPositionDevice
        '
        Me.lblPositionDevice.AutoSize = True
        Me.lblPositionDevice.Location = New System.Drawing.Point(3, 140)
        Me.lblPositionDevice.Name = Localization.ColumnNames.C9sNMtkrno(1720)
        Me.lblPositionDevice.Size = New System.Drawing.Size(91, 15)
        Me.lblPositionDevice.TabIndex = 14
        Me.lblPositionDevice.Text = Localization.ColumnNames.C9sNMtkrno(1758)
        '
        'cmbPositionDevice
        '
        Me.cmbPositionDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPositionDevice.FormattingEnabled = True
        Me.cmbPositionDevice.Items.AddRange(New Object() {Localization.ColumnNames.C9sNMtkrno(1792), Localization.ColumnNames.C9sNMtkrno(1826), Localization.ColumnNames.C9sNMtkrno(1844), Localization.ColumnNames.C9sNMtkrno(1870), Localization.ColumnNames.C9sNMtkrno(1904), Localization.ColumnNames.C9sNMtkrno(1930), Localization.ColumnNames.C9sNMtkrno(1954), Localization.ColumnNames.C9sNMtkrno(2000), Localization.ColumnNames.C9sNMtkrno(2028), Localization.ColumnNames.C9sNMtkrno(2054), "", ""})
        Me.cmbPositionDevice.Location = New System.Drawing.Point(7, 156)
        Me.cmbPositionDevice.Name = Localization.ColumnNames.C9sNMtkrno(2082)
        Me.cmbPositionDevice.Size = New System.Drawing.Size(129, 23)
        Me.cmbPositionDevice.TabIndex = 13
        '
        'cmbPositionAccuracy
        '
        Me.cmbPositionAccuracy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPositionAccuracy.FormattingEnabled = True
        Me.cmbPositionAccuracy.Items.AddRange(New Object() {Localization.ColumnNames.C9sNMtkrno(2120), Localization.ColumnNames.C9sNMtkrno(2156)})
        Me.cmbPositionAccuracy.Location = New System.Drawing.Point(142, 156)
        Me.cmbPositionAccuracy.Name = Localization.ColumnNames.C9sNMtkrno(2192)
        Me.cmbPositionAccuracy.Size = New System.Drawing.Size(115, 23)
        Me.cmbPositionAccuracy.TabIndex = 12
        '
        'lblTypeOfCargo
        '
        Me.lblTypeOfCargo.AutoSize = True
        Me.lblTypeOfCargo.Location = New System.Drawing.Point(95, 95)
        Me.lblTypeOfCargo.Name = Localization.ColumnNames.C9sNMtkrno(2234)
        Me.lblTypeOfCargo.Size = New System.Drawing.Size(82, 15)
        Me.lblTypeOfCargo.TabIndex = 11
        Me.lblTypeOfCargo.Text = Localization.ColumnNames.C9sNMtkrno(2266)
        '
        'lblTypeOfShip
        '
        Me.lblTypeOfShip.AutoSize = True
        Me.lblTypeOfShip.Location = New System.Drawing.Point(95, 55)
        Me.lblTypeOfShip.Name = Localization.ColumnNames.C9sNMtkrno(2296)
        Me.lblTypeOfShip.Size = New System.Drawing.Size(74, 15)
        Me.lblTypeOfShip.TabIndex = 10
        Me.lblTypeOfShip.Text = Localization.ColumnNames.C9sNMtkrno(2326)
        '
        'cmbTypeOfCargo
        '
        Me.cmbTypeOfCargo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTypeOfCargo.FormattingEnabled = True
        Me.cmbTypeOfCargo.Items.AddRange(New Object() {Localization.ColumnNames.C9sNMtkrno(1792), Localization.ColumnNames.C9sNMtkrno(2354), Localization.ColumnNames.C9sNMtkrno(2420), Localization.ColumnNames.C9sNMtkrno(2486), Localization.ColumnNames.C9sNMtkrno(2552), Localization.ColumnNames.C9sNMtkrno(2618), Localization.ColumnNames.C9sNMtkrno(2646), Localization.ColumnNames.C9sNMtkrno(2674), Localization.ColumnNames.C9sNMtkrno(2702), Localization.ColumnNames.C9sNMtkrno(2054)})
        Me.cmbTypeOfCargo.Location = New System.Drawing.Point(98, 111)
        Me.cmbTypeOfCargo.Name = Localization.ColumnNames.C9sNMtkrno(2730)
        Me.cmbTypeOfCargo.Size = New System.Drawing.Size(264, 23)
        Me.cmbTypeOfCargo.TabIndex = 9
        '
        'cmbTypeOfShip
        '
        Me.cmbTypeOfShip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTypeOfShip.FormattingEnabled = True
        Me.cmbTypeOfShip.Items.AddRange(New Object() {Localization.ColumnNames.C9sNMtkrno(2762), Localization.ColumnNames.C9sNMtkrno(2794), Localization.ColumnNames.C9sNMtkrno(2824), Localization.ColumnNames.C9sNMtkrno(2878), Localization.ColumnNames.C9sNMtkrno(2924), Localization.ColumnNames.C9sNMtkrno(2968), Localization.ColumnNames.C9sNMtkrno(3042), Localization.ColumnNames.C9sNMtkrno(3112), Localization.ColumnNames.C9sNMtkrno(3198), Localization.ColumnNames.C9sNMtkrno(3266), Localization.ColumnNames.C9sNMtkrno(3312), Localization.ColumnNames.C9sNMtkrno(3360), Localization.ColumnNames.C9sNMtkrno(3406), Localization.ColumnNames.C9sNMtkrno(3452), Localization.ColumnNames.C9sNMtkrno(3472), Localization.ColumnNames.C9sNMtkrno(3510), Localization.ColumnNames.C9sNMtkrno(3530), Localization.ColumnNames.C9sNMtkrno(3550), Localization.ColumnNames.C9sNMtkrno(3586), Localization.ColumnNames.C9sNMtkrno(3662), Localization.ColumnNames.C9sNMtkrno(3724), Localization.ColumnNames.C9sNMtkrno(3752), Localization.ColumnNames.C9sNMtkrno(3780), Localization.ColumnNames.C9sNMtkrno(3828), Localization.ColumnNames.C9sNMtkrno(3878), Localization.ColumnNames.C9sNMtkrno(3920), Localization.ColumnNames.C9sNMtkrno(3954), Localization.ColumnNames.C9sNMtkrno(3980), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""})
        Me.cmbTypeOfShip.Location = New System.Drawing.Point(98, 72)
        Me.cmbTypeOfShip.Name = Localization.ColumnNames.C9sNMtkrno(4004)
        Me.cmbTypeOfShip.Size = New System.Drawing.Size(205, 23)
        Me.cmbTypeOfShip.TabIndex = 8
        '
        'lblImoNumber
        '
        Me.lblImoNumber.AutoSize = True
        Me.lblImoNumber.Location = New System.Drawing.Point(3, 15)
        Me.lblImoNumber.Name = Localization.ColumnNames.C9sNMtkrno(4034)
        Me.lblImoNumber.Size = New System.Drawing.Size(76, 15)
        Me.lblImoNumber.TabIndex = 7
        Me.lblImoNumber.Text = Localization.ColumnNames.C9sNMtkrno(4062)
        '
        'tbImoNumber
        '
        Me.tbImoNumber.Location = New System.Drawing.Point(6, 32)
        Me.tbImoNumber.MaxLength = 9
        Me.tbImoNumber.Name = Localization.ColumnNames.C9sNMtkrno(4086)
        Me.tbImoNumber.Size = New System.Drawing.Size(86, 21)
        Me.tbImoNumber.TabIndex = 6
        '
        'lblCallSign
        '
        Me.lblCallSign.AutoSize = True
        Me.lblCallSign.Location = New System.Drawing.Point(3, 55)
        Me.lblCallSign.Name = Localization.ColumnNames.C9sNMtkrno(4112)
        Me.lblCallSign.Size = New System.Drawing.Size(56, 15)
        Me.lblCallSign.TabIndex = 5
        Me.lblCallSign.Text = Localization.ColumnNames.C9sNMtkrno(4138)
        '
        'tbCallSign
        '
        Me.tbCallSign.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbCallSign.Location = New System.Drawing.Point(6, 72)
        Me.tbCallSign.MaxLength = 7
        Me.tbCallSign.Name = Localization.ColumnNames.C9sNMtkrno(4160)
        Me.tbCallSign.Size = New System.Drawing.Size(86, 21)
        Me.tbCallSign.TabIndex = 4
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(95, 15)
        Me.lblName.Name = Localization.ColumnNames.C9sNMtkrno(4184)
        Me.lblName.Size = New System.Drawing.Size(93, 15)
        Me.lblName.TabIndex = 3
        Me.lblName.Text = Localization.ColumnNames.C9sNMtkrno(4202)
        '
        'tbName
        '
        Me.tbName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbName.Location = New System.Drawing.Point(98, 32)
        Me.tbName.MaxLength = 20
        Me.tbName.Name = Localization.ColumnNames.C9sNMtkrno(4234)
        Me.tbName.Size = New System.Drawing.Size(205, 21)
        Me.tbName.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.tbName, Localization.ColumnNames.C9sNMtkrno(4250))
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(527, 270)
        Me.btnCancel.Name = Localization.ColumnNames.C9sNMtkrno(4280)
        Me.btnCancel.Size = New System.Drawing.Size(88, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = Localization.ColumnNames.C9sNMtkrno(4302)
        Me.ToolTip1.SetToolTip(Me.btnCancel, Localization.ColumnNames.C9sNMtkrno(4318))
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(621, 270)
        Me.btnSave.Name = Localization.ColumnNames.C9sNMtkrno(4384)
        Me.btnSave.Size = New System.Drawing.Size(88, 23)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = Localization.ColumnNames.C9sNMtkrno(4402)
        Me.ToolTip1.SetToolTip(Me.btnSave, Localization.ColumnNames.C9sNMtkrno(4410))
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFloat, Me.tsDock, Me.ToolStripSeparator1, Me.tsClose})
        Me.ContextMenuStrip1.Name = Localization.ColumnNames.C9sNMtkrno(4486)
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(149, 76)
        '
        'tsFloat
        '
        Me.tsFloat.Name = Localization.ColumnNames.C9sNMtkrno(4524)
        Me.tsFloat.Size = New System.Drawing.Size(148, 22)
        Me.tsFloat.Text = Localization.ColumnNames.C9sNMtkrno(4542)
        '
        'tsDock
        '
        Me.tsDock.Name = Localization.ColumnNames.C9sNMtkrno(4570)
        Me.tsDock.Size = New System.Drawing.Size(148, 22)
        Me.tsDock.Text = Localization.ColumnNames.C9sNMtkrno(4586)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = Localization.ColumnNames.C9sNMtkrno(4612)
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        'tsClose
        '
        Me.tsClose.Name = Localization.ColumnNames.C9sNMtkrno(4654)
        Me.tsClose.Size = New System.Drawing.Size(148, 22)
        Me.tsClose.Text = Localization.ColumnNames.C9sNMtkrno(4672)
        '
        'AIS_ClassA_frmUpdate
        '
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.grpMessageData)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font(Localization.ColumnNames.C9sNMtkrno(4700), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = Localization.ColumnNames.C9sNMtkrno(4744)
        Me.Size = New System.Drawing.Size(725, 400)
        Me.Text = Localization.ColumnNames.C9sNMtkrno(4788)
        Me.grpMessageData.ResumeLayout(False)
        Me.grpMessage5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.grpVoyageData.ResumeLayout(False)
        Me.grpVoyageData.PerformLayout()
        Me.grpShipData.ResumeLayout(False)
        Me.grpShipData.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
