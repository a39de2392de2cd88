Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AIS_ClassB_Vessel))
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
        Me.grpMessageData = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkMsg24Xmit = New System.Windows.Forms.CheckBox()
        Me.chkMsg19Xmit = New System.Windows.Forms.CheckBox()
        Me.chkMsg18Xmit = New System.Windows.Forms.CheckBox()
        Me.grpNavigationData = New System.Windows.Forms.GroupBox()
        Me.DegreesInputBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.DegreesInputBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.lblHDG = New System.Windows.Forms.Label()
        Me.tbHDG = New System.Windows.Forms.TextBox()
        Me.lblSOG = New System.Windows.Forms.Label()
        Me.lblCOG = New System.Windows.Forms.Label()
        Me.tbSOG = New System.Windows.Forms.TextBox()
        Me.tbCOG = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grpMessage5 = New System.Windows.Forms.GroupBox()
        Me.grpShipData = New System.Windows.Forms.GroupBox()
        Me.lblDraught = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbDraught = New System.Windows.Forms.TextBox()
        Me.tbVendorId = New System.Windows.Forms.TextBox()
        Me.lblCallSign = New System.Windows.Forms.Label()
        Me.tbCallSign = New System.Windows.Forms.TextBox()
        Me.chkAssignedMode = New System.Windows.Forms.CheckBox()
        Me.chkDTE = New System.Windows.Forms.CheckBox()
        Me.chkMsg22 = New System.Windows.Forms.CheckBox()
        Me.chkBand = New System.Windows.Forms.CheckBox()
        Me.chkDSC = New System.Windows.Forms.CheckBox()
        Me.chkDisplay = New System.Windows.Forms.CheckBox()
        Me.chkUnit = New System.Windows.Forms.CheckBox()
        Me.chkOwnShip = New System.Windows.Forms.CheckBox()
        Me.cbPositionAccuracy = New System.Windows.Forms.ComboBox()
        Me.lblPositionAccuracy = New System.Windows.Forms.Label()
        Me.chkRAIM = New System.Windows.Forms.CheckBox()
        Me.pnlDimensions = New System.Windows.Forms.Panel()
        Me.cbPositionDevice = New System.Windows.Forms.ComboBox()
        Me.lblPositionDevice = New System.Windows.Forms.Label()
        Me.lblDimD = New System.Windows.Forms.Label()
        Me.lblDimC = New System.Windows.Forms.Label()
        Me.lblDimB = New System.Windows.Forms.Label()
        Me.lblDimA = New System.Windows.Forms.Label()
        Me.tbDimD = New System.Windows.Forms.TextBox()
        Me.tbDimC = New System.Windows.Forms.TextBox()
        Me.tbDimA = New System.Windows.Forms.TextBox()
        Me.tbDimB = New System.Windows.Forms.TextBox()
        Me.lblCargoType = New System.Windows.Forms.Label()
        Me.lblShipType = New System.Windows.Forms.Label()
        Me.cbCargoType = New System.Windows.Forms.ComboBox()
        Me.cbShipType = New System.Windows.Forms.ComboBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.lblMMSI = New System.Windows.Forms.Label()
        Me.tbMMSI = New System.Windows.Forms.TextBox()
        Me.cbGPS = New System.Windows.Forms.ComboBox()
        Me.chkLinkGPS = New System.Windows.Forms.CheckBox()
        Me.nudInterval1 = New System.Windows.Forms.NumericUpDown()
        Me.nudInterval2 = New System.Windows.Forms.NumericUpDown()
        Me.nudInterval3 = New System.Windows.Forms.NumericUpDown()
        Me.nudInterval4 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbSafetyMessage = New System.Windows.Forms.TextBox()
        Me.chkMsg14Xmit = New System.Windows.Forms.CheckBox()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnStop = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.cmsDocument = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblRadarPort = New System.Windows.Forms.Label()
        Me.lblAisPort = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblRadarPortParameters = New System.Windows.Forms.Label()
        Me.lblAisPortParameters = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.grpTransmission = New System.Windows.Forms.GroupBox()
        Me.chkChecksum = New System.Windows.Forms.CheckBox()
        Me.grpMessageData.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpNavigationData.SuspendLayout()
        Me.grpMessage5.SuspendLayout()
        Me.grpShipData.SuspendLayout()
        CType(Me.nudInterval1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudInterval2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudInterval3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudInterval4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsDocument.SuspendLayout()
        Me.grpTransmission.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpMessageData
        '
        Me.grpMessageData.Controls.Add(Me.GroupBox2)
        Me.grpMessageData.Controls.Add(Me.grpNavigationData)
        Me.grpMessageData.Controls.Add(Me.grpMessage5)
        Me.grpMessageData.Location = New System.Drawing.Point(3, 3)
        Me.grpMessageData.Name = Localization.ColumnNames.GetString(174)
        Me.grpMessageData.Size = New System.Drawing.Size(624, 339)
        Me.grpMessageData.TabIndex = 18
        Me.grpMessageData.TabStop = False
        Me.grpMessageData.Text = Localization.ColumnNames.GetString(9540)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkMsg24Xmit)
        Me.GroupBox2.Controls.Add(Me.chkMsg19Xmit)
        Me.GroupBox2.Controls.Add(Me.chkMsg18Xmit)
        Me.GroupBox2.Location = New System.Drawing.Point(404, 221)
        Me.GroupBox2.Name = Localization.ColumnNames.GetString(10724)
        Me.GroupBox2.Size = New System.Drawing.Size(208, 112)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = Localization.ColumnNames.GetString(10746)
        '
        'chkMsg24Xmit
        '
        Me.chkMsg24Xmit.AutoSize = True
        Me.chkMsg24Xmit.Location = New System.Drawing.Point(19, 72)
        Me.chkMsg24Xmit.Name = Localization.ColumnNames.GetString(9834)
        Me.chkMsg24Xmit.Size = New System.Drawing.Size(110, 19)
        Me.chkMsg24Xmit.TabIndex = 58
        Me.chkMsg24Xmit.Text = Localization.ColumnNames.GetString(10804)
        Me.chkMsg24Xmit.UseVisualStyleBackColor = True
        '
        'chkMsg19Xmit
        '
        Me.chkMsg19Xmit.AutoSize = True
        Me.chkMsg19Xmit.Location = New System.Drawing.Point(19, 51)
        Me.chkMsg19Xmit.Name = Localization.ColumnNames.GetString(9746)
        Me.chkMsg19Xmit.Size = New System.Drawing.Size(113, 19)
        Me.chkMsg19Xmit.TabIndex = 57
        Me.chkMsg19Xmit.Text = Localization.ColumnNames.GetString(10836)
        Me.chkMsg19Xmit.UseVisualStyleBackColor = True
        '
        'chkMsg18Xmit
        '
        Me.chkMsg18Xmit.AutoSize = True
        Me.chkMsg18Xmit.Checked = True
        Me.chkMsg18Xmit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMsg18Xmit.Location = New System.Drawing.Point(19, 30)
        Me.chkMsg18Xmit.Name = Localization.ColumnNames.GetString(9790)
        Me.chkMsg18Xmit.Size = New System.Drawing.Size(113, 19)
        Me.chkMsg18Xmit.TabIndex = 56
        Me.chkMsg18Xmit.Text = Localization.ColumnNames.GetString(10870)
        Me.chkMsg18Xmit.UseVisualStyleBackColor = True
        '
        'grpNavigationData
        '
        Me.grpNavigationData.Controls.Add(Me.DegreesInputBox2)
        Me.grpNavigationData.Controls.Add(Me.DegreesInputBox1)
        Me.grpNavigationData.Controls.Add(Me.lblHDG)
        Me.grpNavigationData.Controls.Add(Me.tbHDG)
        Me.grpNavigationData.Controls.Add(Me.lblSOG)
        Me.grpNavigationData.Controls.Add(Me.lblCOG)
        Me.grpNavigationData.Controls.Add(Me.tbSOG)
        Me.grpNavigationData.Controls.Add(Me.tbCOG)
        Me.grpNavigationData.Controls.Add(Me.Label2)
        Me.grpNavigationData.Controls.Add(Me.Label1)
        Me.grpNavigationData.Location = New System.Drawing.Point(6, 227)
        Me.grpNavigationData.Name = Localization.ColumnNames.GetString(10904)
        Me.grpNavigationData.Size = New System.Drawing.Size(392, 106)
        Me.grpNavigationData.TabIndex = 20
        Me.grpNavigationData.TabStop = False
        Me.grpNavigationData.Text = Localization.ColumnNames.GetString(10942)
        '
        'DegreesInputBox2
        '
        Me.DegreesInputBox2.Culture = New System.Globalization.CultureInfo("")
        Me.DegreesInputBox2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.DegreesInputBox2.Location = New System.Drawing.Point(7, 68)
        Me.DegreesInputBox2.Mask = Localization.ColumnNames.GetString(8010)
        Me.DegreesInputBox2.Name = Localization.ColumnNames.GetString(6386)
        Me.DegreesInputBox2.Size = New System.Drawing.Size(158, 21)
        Me.DegreesInputBox2.TabIndex = 32
        Me.DegreesInputBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DegreesInputBox1
        '
        Me.DegreesInputBox1.Culture = New System.Globalization.CultureInfo("")
        Me.DegreesInputBox1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.DegreesInputBox1.Location = New System.Drawing.Point(7, 30)
        Me.DegreesInputBox1.Mask = Localization.ColumnNames.GetString(10976)
        Me.DegreesInputBox1.Name = Localization.ColumnNames.GetString(6458)
        Me.DegreesInputBox1.Size = New System.Drawing.Size(158, 21)
        Me.DegreesInputBox1.TabIndex = 31
        Me.DegreesInputBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DegreesInputBox1.ValidatingType = GetType(Integer)
        '
        'lblHDG
        '
        Me.lblHDG.AutoSize = True
        Me.lblHDG.Location = New System.Drawing.Point(168, 52)
        Me.lblHDG.Name = Localization.ColumnNames.GetString(6494)
        Me.lblHDG.Size = New System.Drawing.Size(34, 15)
        Me.lblHDG.TabIndex = 42
        Me.lblHDG.Text = Localization.ColumnNames.GetString(6510)
        '
        'tbHDG
        '
        Me.tbHDG.Location = New System.Drawing.Point(171, 68)
        Me.tbHDG.Name = Localization.ColumnNames.GetString(6520)
        Me.tbHDG.Size = New System.Drawing.Size(59, 21)
        Me.tbHDG.TabIndex = 39
        Me.tbHDG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSOG
        '
        Me.lblSOG.AutoSize = True
        Me.lblSOG.Location = New System.Drawing.Point(233, 14)
        Me.lblSOG.Name = Localization.ColumnNames.GetString(6562)
        Me.lblSOG.Size = New System.Drawing.Size(33, 15)
        Me.lblSOG.TabIndex = 40
        Me.lblSOG.Text = Localization.ColumnNames.GetString(6578)
        '
        'lblCOG
        '
        Me.lblCOG.AutoSize = True
        Me.lblCOG.Location = New System.Drawing.Point(168, 14)
        Me.lblCOG.Name = Localization.ColumnNames.GetString(6588)
        Me.lblCOG.Size = New System.Drawing.Size(33, 15)
        Me.lblCOG.TabIndex = 38
        Me.lblCOG.Text = Localization.ColumnNames.GetString(6604)
        '
        'tbSOG
        '
        Me.tbSOG.BackColor = System.Drawing.SystemColors.Window
        Me.tbSOG.Location = New System.Drawing.Point(236, 30)
        Me.tbSOG.Name = Localization.ColumnNames.GetString(6614)
        Me.tbSOG.Size = New System.Drawing.Size(59, 21)
        Me.tbSOG.TabIndex = 35
        Me.tbSOG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tbSOG, Localization.ColumnNames.GetString(6628))
        '
        'tbCOG
        '
        Me.tbCOG.BackColor = System.Drawing.SystemColors.Window
        Me.tbCOG.Location = New System.Drawing.Point(171, 30)
        Me.tbCOG.Name = Localization.ColumnNames.GetString(6666)
        Me.tbCOG.Size = New System.Drawing.Size(59, 21)
        Me.tbCOG.TabIndex = 34
        Me.tbCOG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tbCOG, Localization.ColumnNames.GetString(6680))
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 52)
        Me.Label2.Name = Localization.ColumnNames.GetString(6720)
        Me.Label2.Size = New System.Drawing.Size(62, 15)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = Localization.ColumnNames.GetString(6736)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 14)
        Me.Label1.Name = Localization.ColumnNames.GetString(6758)
        Me.Label1.Size = New System.Drawing.Size(51, 15)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = Localization.ColumnNames.GetString(6774)
        '
        'grpMessage5
        '
        Me.grpMessage5.Controls.Add(Me.grpShipData)
        Me.grpMessage5.Location = New System.Drawing.Point(6, 19)
        Me.grpMessage5.Name = Localization.ColumnNames.GetString(246)
        Me.grpMessage5.Size = New System.Drawing.Size(612, 208)
        Me.grpMessage5.TabIndex = 19
        Me.grpMessage5.TabStop = False
        Me.grpMessage5.Text = Localization.ColumnNames.GetString(11014)
        '
        'grpShipData
        '
        Me.grpShipData.Controls.Add(Me.lblDraught)
        Me.grpShipData.Controls.Add(Me.Label3)
        Me.grpShipData.Controls.Add(Me.tbDraught)
        Me.grpShipData.Controls.Add(Me.tbVendorId)
        Me.grpShipData.Controls.Add(Me.lblCallSign)
        Me.grpShipData.Controls.Add(Me.tbCallSign)
        Me.grpShipData.Controls.Add(Me.chkAssignedMode)
        Me.grpShipData.Controls.Add(Me.chkDTE)
        Me.grpShipData.Controls.Add(Me.chkMsg22)
        Me.grpShipData.Controls.Add(Me.chkBand)
        Me.grpShipData.Controls.Add(Me.chkDSC)
        Me.grpShipData.Controls.Add(Me.chkDisplay)
        Me.grpShipData.Controls.Add(Me.chkUnit)
        Me.grpShipData.Controls.Add(Me.chkOwnShip)
        Me.grpShipData.Controls.Add(Me.cbPositionAccuracy)
        Me.grpShipData.Controls.Add(Me.lblPositionAccuracy)
        Me.grpShipData.Controls.Add(Me.chkRAIM)
        Me.grpShipData.Controls.Add(Me.pnlDimensions)
        Me.grpShipData.Controls.Add(Me.cbPositionDevice)
        Me.grpShipData.Controls.Add(Me.lblPositionDevice)
        Me.grpShipData.Controls.Add(Me.lblDimD)
        Me.grpShipData.Controls.Add(Me.lblDimC)
        Me.grpShipData.Controls.Add(Me.lblDimB)
        Me.grpShipData.Controls.Add(Me.lblDimA)
        Me.grpShipData.Controls.Add(Me.tbDimD)
        Me.grpShipData.Controls.Add(Me.tbDimC)
        Me.grpShipData.Controls.Add(Me.tbDimA)
        Me.grpShipData.Controls.Add(Me.tbDimB)
        Me.grpShipData.Controls.Add(Me.lblCargoType)
        Me.grpShipData.Controls.Add(Me.lblShipType)
        Me.grpShipData.Controls.Add(Me.cbCargoType)
        Me.grpShipData.Controls.Add(Me.cbShipType)
        Me.grpShipData.Controls.Add(Me.lblName)
        Me.grpShipData.Controls.Add(Me.tbName)
        Me.grpShipData.Controls.Add(Me.lblMMSI)
        Me.grpShipData.Controls.Add(Me.tbMMSI)
        Me.grpShipData.Location = New System.Drawing.Point(7, 19)
        Me.grpShipData.Name = Localization.ColumnNames.GetString(794)
        Me.grpShipData.Size = New System.Drawing.Size(599, 183)
        Me.grpShipData.TabIndex = 0
        Me.grpShipData.TabStop = False
        Me.grpShipData.Text = Localization.ColumnNames.GetString(820)
        '
        'lblDraught
        '
        Me.lblDraught.AutoSize = True
        Me.lblDraught.Location = New System.Drawing.Point(388, 139)
        Me.lblDraught.Name = Localization.ColumnNames.GetString(842)
        Me.lblDraught.Size = New System.Drawing.Size(80, 15)
        Me.lblDraught.TabIndex = 65
        Me.lblDraught.Text = Localization.ColumnNames.GetString(866)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(493, 140)
        Me.Label3.Name = Localization.ColumnNames.GetString(7710)
        Me.Label3.Size = New System.Drawing.Size(87, 15)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = Localization.ColumnNames.GetString(9878)
        '
        'tbDraught
        '
        Me.tbDraught.Location = New System.Drawing.Point(393, 154)
        Me.tbDraught.MaxLength = 10
        Me.tbDraught.Name = Localization.ColumnNames.GetString(1088)
        Me.tbDraught.Size = New System.Drawing.Size(54, 21)
        Me.tbDraught.TabIndex = 64
        Me.tbDraught.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tbDraught, Localization.ColumnNames.GetString(1110))
        '
        'tbVendorId
        '
        Me.tbVendorId.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbVendorId.Location = New System.Drawing.Point(494, 156)
        Me.tbVendorId.MaxLength = 7
        Me.tbVendorId.Name = Localization.ColumnNames.GetString(9912)
        Me.tbVendorId.Size = New System.Drawing.Size(88, 21)
        Me.tbVendorId.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.tbVendorId, Localization.ColumnNames.GetString(9936))
        '
        'lblCallSign
        '
        Me.lblCallSign.AutoSize = True
        Me.lblCallSign.Location = New System.Drawing.Point(3, 56)
        Me.lblCallSign.Name = Localization.ColumnNames.GetString(4112)
        Me.lblCallSign.Size = New System.Drawing.Size(56, 15)
        Me.lblCallSign.TabIndex = 37
        Me.lblCallSign.Text = Localization.ColumnNames.GetString(4138)
        '
        'tbCallSign
        '
        Me.tbCallSign.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbCallSign.Location = New System.Drawing.Point(6, 73)
        Me.tbCallSign.MaxLength = 7
        Me.tbCallSign.Name = Localization.ColumnNames.GetString(4160)
        Me.tbCallSign.Size = New System.Drawing.Size(83, 21)
        Me.tbCallSign.TabIndex = 36
        '
        'chkAssignedMode
        '
        Me.chkAssignedMode.AutoSize = True
        Me.chkAssignedMode.Location = New System.Drawing.Point(461, 100)
        Me.chkAssignedMode.Name = Localization.ColumnNames.GetString(10014)
        Me.chkAssignedMode.Size = New System.Drawing.Size(134, 19)
        Me.chkAssignedMode.TabIndex = 33
        Me.chkAssignedMode.Text = Localization.ColumnNames.GetString(10056)
        Me.chkAssignedMode.UseVisualStyleBackColor = True
        '
        'chkDTE
        '
        Me.chkDTE.AutoSize = True
        Me.chkDTE.Location = New System.Drawing.Point(461, 118)
        Me.chkDTE.Name = Localization.ColumnNames.GetString(10096)
        Me.chkDTE.Size = New System.Drawing.Size(50, 19)
        Me.chkDTE.TabIndex = 32
        Me.chkDTE.Text = Localization.ColumnNames.GetString(10112)
        Me.chkDTE.UseVisualStyleBackColor = True
        '
        'chkMsg22
        '
        Me.chkMsg22.AutoSize = True
        Me.chkMsg22.Location = New System.Drawing.Point(461, 83)
        Me.chkMsg22.Name = Localization.ColumnNames.GetString(10122)
        Me.chkMsg22.Size = New System.Drawing.Size(131, 19)
        Me.chkMsg22.TabIndex = 29
        Me.chkMsg22.Text = Localization.ColumnNames.GetString(10150)
        Me.chkMsg22.UseVisualStyleBackColor = True
        '
        'chkBand
        '
        Me.chkBand.AutoSize = True
        Me.chkBand.Location = New System.Drawing.Point(461, 66)
        Me.chkBand.Name = Localization.ColumnNames.GetString(10190)
        Me.chkBand.Size = New System.Drawing.Size(121, 19)
        Me.chkBand.TabIndex = 28
        Me.chkBand.Text = Localization.ColumnNames.GetString(10216)
        Me.chkBand.UseVisualStyleBackColor = True
        '
        'chkDSC
        '
        Me.chkDSC.AutoSize = True
        Me.chkDSC.Location = New System.Drawing.Point(461, 49)
        Me.chkDSC.Name = Localization.ColumnNames.GetString(10254)
        Me.chkDSC.Size = New System.Drawing.Size(118, 19)
        Me.chkDSC.TabIndex = 27
        Me.chkDSC.Text = Localization.ColumnNames.GetString(10278)
        Me.chkDSC.UseVisualStyleBackColor = True
        '
        'chkDisplay
        '
        Me.chkDisplay.AutoSize = True
        Me.chkDisplay.Location = New System.Drawing.Point(461, 32)
        Me.chkDisplay.Name = Localization.ColumnNames.GetString(10314)
        Me.chkDisplay.Size = New System.Drawing.Size(131, 19)
        Me.chkDisplay.TabIndex = 26
        Me.chkDisplay.Text = Localization.ColumnNames.GetString(10346)
        Me.chkDisplay.UseVisualStyleBackColor = True
        '
        'chkUnit
        '
        Me.chkUnit.AutoSize = True
        Me.chkUnit.Location = New System.Drawing.Point(461, 15)
        Me.chkUnit.Name = Localization.ColumnNames.GetString(10390)
        Me.chkUnit.Size = New System.Drawing.Size(113, 19)
        Me.chkUnit.TabIndex = 25
        Me.chkUnit.Text = Localization.ColumnNames.GetString(10416)
        Me.chkUnit.UseVisualStyleBackColor = True
        '
        'chkOwnShip
        '
        Me.chkOwnShip.AutoSize = True
        Me.chkOwnShip.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkOwnShip.Location = New System.Drawing.Point(190, 12)
        Me.chkOwnShip.Name = Localization.ColumnNames.GetString(894)
        Me.chkOwnShip.Size = New System.Drawing.Size(113, 19)
        Me.chkOwnShip.TabIndex = 2
        Me.chkOwnShip.Text = Localization.ColumnNames.GetString(918)
        Me.chkOwnShip.UseVisualStyleBackColor = True
        '
        'cbPositionAccuracy
        '
        Me.cbPositionAccuracy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPositionAccuracy.FormattingEnabled = True
        Me.cbPositionAccuracy.Items.AddRange(New Object() {Localization.ColumnNames.GetString(2120), Localization.ColumnNames.GetString(2156)})
        Me.cbPositionAccuracy.Location = New System.Drawing.Point(6, 154)
        Me.cbPositionAccuracy.Name = Localization.ColumnNames.GetString(2192)
        Me.cbPositionAccuracy.Size = New System.Drawing.Size(116, 23)
        Me.cbPositionAccuracy.TabIndex = 12
        '
        'lblPositionAccuracy
        '
        Me.lblPositionAccuracy.AutoSize = True
        Me.lblPositionAccuracy.Location = New System.Drawing.Point(3, 138)
        Me.lblPositionAccuracy.Name = Localization.ColumnNames.GetString(1640)
        Me.lblPositionAccuracy.Size = New System.Drawing.Size(102, 15)
        Me.lblPositionAccuracy.TabIndex = 15
        Me.lblPositionAccuracy.Text = Localization.ColumnNames.GetString(1682)
        '
        'chkRAIM
        '
        Me.chkRAIM.AutoSize = True
        Me.chkRAIM.Location = New System.Drawing.Point(524, 118)
        Me.chkRAIM.Name = Localization.ColumnNames.GetString(950)
        Me.chkRAIM.Size = New System.Drawing.Size(56, 19)
        Me.chkRAIM.TabIndex = 24
        Me.chkRAIM.Text = Localization.ColumnNames.GetString(6934)
        Me.chkRAIM.UseVisualStyleBackColor = True
        '
        'pnlDimensions
        '
        Me.pnlDimensions.BackgroundImage = CType(resources.GetObject(Localization.ColumnNames.GetString(1158)), System.Drawing.Image)
        Me.pnlDimensions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDimensions.Location = New System.Drawing.Point(393, 17)
        Me.pnlDimensions.Name = Localization.ColumnNames.GetString(1220)
        Me.pnlDimensions.Size = New System.Drawing.Size(55, 80)
        Me.pnlDimensions.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.pnlDimensions, Localization.ColumnNames.GetString(1250))
        '
        'cbPositionDevice
        '
        Me.cbPositionDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPositionDevice.FormattingEnabled = True
        Me.cbPositionDevice.Items.AddRange(New Object() {Localization.ColumnNames.GetString(1792), Localization.ColumnNames.GetString(1826), Localization.ColumnNames.GetString(1844), Localization.ColumnNames.GetString(1870), Localization.ColumnNames.GetString(1904), Localization.ColumnNames.GetString(1930), Localization.ColumnNames.GetString(1954), Localization.ColumnNames.GetString(2000), Localization.ColumnNames.GetString(2028), Localization.ColumnNames.GetString(2054), "", ""})
        Me.cbPositionDevice.Location = New System.Drawing.Point(6, 115)
        Me.cbPositionDevice.Name = Localization.ColumnNames.GetString(2082)
        Me.cbPositionDevice.Size = New System.Drawing.Size(116, 23)
        Me.cbPositionDevice.TabIndex = 13
        '
        'lblPositionDevice
        '
        Me.lblPositionDevice.AutoSize = True
        Me.lblPositionDevice.Location = New System.Drawing.Point(2, 98)
        Me.lblPositionDevice.Name = Localization.ColumnNames.GetString(1720)
        Me.lblPositionDevice.Size = New System.Drawing.Size(91, 15)
        Me.lblPositionDevice.TabIndex = 14
        Me.lblPositionDevice.Text = Localization.ColumnNames.GetString(1758)
        '
        'lblDimD
        '
        Me.lblDimD.AutoSize = True
        Me.lblDimD.Location = New System.Drawing.Point(381, 100)
        Me.lblDimD.Name = Localization.ColumnNames.GetString(1298)
        Me.lblDimD.Size = New System.Drawing.Size(67, 15)
        Me.lblDimD.TabIndex = 23
        Me.lblDimD.Text = Localization.ColumnNames.GetString(6946)
        '
        'lblDimC
        '
        Me.lblDimC.AutoSize = True
        Me.lblDimC.Location = New System.Drawing.Point(317, 100)
        Me.lblDimC.Name = Localization.ColumnNames.GetString(1398)
        Me.lblDimC.Size = New System.Drawing.Size(66, 15)
        Me.lblDimC.TabIndex = 22
        Me.lblDimC.Text = Localization.ColumnNames.GetString(6970)
        '
        'lblDimB
        '
        Me.lblDimB.AutoSize = True
        Me.lblDimB.Location = New System.Drawing.Point(319, 56)
        Me.lblDimB.Name = Localization.ColumnNames.GetString(1438)
        Me.lblDimB.Size = New System.Drawing.Size(66, 15)
        Me.lblDimB.TabIndex = 21
        Me.lblDimB.Text = Localization.ColumnNames.GetString(6994)
        '
        'lblDimA
        '
        Me.lblDimA.AutoSize = True
        Me.lblDimA.Location = New System.Drawing.Point(317, 16)
        Me.lblDimA.Name = Localization.ColumnNames.GetString(1478)
        Me.lblDimA.Size = New System.Drawing.Size(65, 15)
        Me.lblDimA.TabIndex = 20
        Me.lblDimA.Text = Localization.ColumnNames.GetString(7018)
        '
        'tbDimD
        '
        Me.tbDimD.Location = New System.Drawing.Point(394, 115)
        Me.tbDimD.Name = Localization.ColumnNames.GetString(1572)
        Me.tbDimD.Size = New System.Drawing.Size(54, 21)
        Me.tbDimD.TabIndex = 17
        Me.tbDimD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbDimC
        '
        Me.tbDimC.Location = New System.Drawing.Point(324, 115)
        Me.tbDimC.Name = Localization.ColumnNames.GetString(1518)
        Me.tbDimC.Size = New System.Drawing.Size(54, 21)
        Me.tbDimC.TabIndex = 19
        Me.tbDimC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbDimA
        '
        Me.tbDimA.Location = New System.Drawing.Point(324, 31)
        Me.tbDimA.Name = Localization.ColumnNames.GetString(1546)
        Me.tbDimA.Size = New System.Drawing.Size(54, 21)
        Me.tbDimA.TabIndex = 18
        Me.tbDimA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbDimB
        '
        Me.tbDimB.Location = New System.Drawing.Point(323, 72)
        Me.tbDimB.Name = Localization.ColumnNames.GetString(1610)
        Me.tbDimB.Size = New System.Drawing.Size(54, 21)
        Me.tbDimB.TabIndex = 16
        Me.tbDimB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCargoType
        '
        Me.lblCargoType.AutoSize = True
        Me.lblCargoType.Location = New System.Drawing.Point(132, 99)
        Me.lblCargoType.Name = Localization.ColumnNames.GetString(2234)
        Me.lblCargoType.Size = New System.Drawing.Size(82, 15)
        Me.lblCargoType.TabIndex = 11
        Me.lblCargoType.Text = Localization.ColumnNames.GetString(2266)
        '
        'lblShipType
        '
        Me.lblShipType.AutoSize = True
        Me.lblShipType.Location = New System.Drawing.Point(93, 56)
        Me.lblShipType.Name = Localization.ColumnNames.GetString(2296)
        Me.lblShipType.Size = New System.Drawing.Size(74, 15)
        Me.lblShipType.TabIndex = 10
        Me.lblShipType.Text = Localization.ColumnNames.GetString(2326)
        '
        'cbCargoType
        '
        Me.cbCargoType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCargoType.FormattingEnabled = True
        Me.cbCargoType.Items.AddRange(New Object() {Localization.ColumnNames.GetString(1792), Localization.ColumnNames.GetString(2354), Localization.ColumnNames.GetString(2420), Localization.ColumnNames.GetString(2486), Localization.ColumnNames.GetString(2552), Localization.ColumnNames.GetString(2618), Localization.ColumnNames.GetString(2646), Localization.ColumnNames.GetString(2674), Localization.ColumnNames.GetString(2702), Localization.ColumnNames.GetString(2054)})
        Me.cbCargoType.Location = New System.Drawing.Point(135, 115)
        Me.cbCargoType.Name = Localization.ColumnNames.GetString(2730)
        Me.cbCargoType.Size = New System.Drawing.Size(168, 23)
        Me.cbCargoType.TabIndex = 9
        '
        'cbShipType
        '
        Me.cbShipType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbShipType.FormattingEnabled = True
        Me.cbShipType.Items.AddRange(New Object() {Localization.ColumnNames.GetString(7042), Localization.ColumnNames.GetString(2794), Localization.ColumnNames.GetString(2824), Localization.ColumnNames.GetString(2878), Localization.ColumnNames.GetString(2924), Localization.ColumnNames.GetString(2968), Localization.ColumnNames.GetString(3042), Localization.ColumnNames.GetString(3112), Localization.ColumnNames.GetString(3198), Localization.ColumnNames.GetString(3266), Localization.ColumnNames.GetString(3312), Localization.ColumnNames.GetString(3360), Localization.ColumnNames.GetString(3406), Localization.ColumnNames.GetString(3452), Localization.ColumnNames.GetString(3472), Localization.ColumnNames.GetString(3510), Localization.ColumnNames.GetString(3530), Localization.ColumnNames.GetString(3550), Localization.ColumnNames.GetString(3586), Localization.ColumnNames.GetString(3662), Localization.ColumnNames.GetString(3724), Localization.ColumnNames.GetString(3752), Localization.ColumnNames.GetString(3780), Localization.ColumnNames.GetString(3828), Localization.ColumnNames.GetString(3878), Localization.ColumnNames.GetString(3920), Localization.ColumnNames.GetString(3954), Localization.ColumnNames.GetString(3980), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""})
        Me.cbShipType.Location = New System.Drawing.Point(96, 72)
        Me.cbShipType.Name = Localization.ColumnNames.GetString(4004)
        Me.cbShipType.Size = New System.Drawing.Size(207, 23)
        Me.cbShipType.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(93, 16)
        Me.lblName.Name = Localization.ColumnNames.GetString(4184)
        Me.lblName.Size = New System.Drawing.Size(93, 15)
        Me.lblName.TabIndex = 3
        Me.lblName.Text = Localization.ColumnNames.GetString(4202)
        '
        'tbName
        '
        Me.tbName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbName.Location = New System.Drawing.Point(96, 32)
        Me.tbName.MaxLength = 20
        Me.tbName.Name = Localization.ColumnNames.GetString(4234)
        Me.tbName.Size = New System.Drawing.Size(207, 21)
        Me.tbName.TabIndex = 2
        '
        'lblMMSI
        '
        Me.lblMMSI.AutoSize = True
        Me.lblMMSI.Location = New System.Drawing.Point(3, 16)
        Me.lblMMSI.Name = Localization.ColumnNames.GetString(1354)
        Me.lblMMSI.Size = New System.Drawing.Size(86, 15)
        Me.lblMMSI.TabIndex = 1
        Me.lblMMSI.Text = Localization.ColumnNames.GetString(1372)
        '
        'tbMMSI
        '
        Me.tbMMSI.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbMMSI.Location = New System.Drawing.Point(6, 33)
        Me.tbMMSI.MaxLength = 9
        Me.tbMMSI.Name = Localization.ColumnNames.GetString(1338)
        Me.tbMMSI.Size = New System.Drawing.Size(83, 21)
        Me.tbMMSI.TabIndex = 0
        '
        'cbGPS
        '
        Me.cbGPS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbGPS.FormattingEnabled = True
        Me.cbGPS.Location = New System.Drawing.Point(106, 90)
        Me.cbGPS.Name = Localization.ColumnNames.GetString(7072)
        Me.cbGPS.Size = New System.Drawing.Size(94, 23)
        Me.cbGPS.TabIndex = 57
        Me.cbGPS.Visible = False
        '
        'chkLinkGPS
        '
        Me.chkLinkGPS.AutoSize = True
        Me.chkLinkGPS.Location = New System.Drawing.Point(17, 94)
        Me.chkLinkGPS.Name = Localization.ColumnNames.GetString(7088)
        Me.chkLinkGPS.Size = New System.Drawing.Size(90, 19)
        Me.chkLinkGPS.TabIndex = 56
        Me.chkLinkGPS.Text = Localization.ColumnNames.GetString(7112)
        Me.chkLinkGPS.UseVisualStyleBackColor = True
        '
        'nudInterval1
        '
        Me.nudInterval1.DecimalPlaces = 1
        Me.nudInterval1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudInterval1.Location = New System.Drawing.Point(383, 94)
        Me.nudInterval1.Maximum = New Decimal(New Integer() {599, 0, 0, 65536})
        Me.nudInterval1.Name = Localization.ColumnNames.GetString(11068)
        Me.nudInterval1.Size = New System.Drawing.Size(52, 21)
        Me.nudInterval1.TabIndex = 51
        Me.nudInterval1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudInterval1.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'nudInterval2
        '
        Me.nudInterval2.DecimalPlaces = 1
        Me.nudInterval2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudInterval2.Location = New System.Drawing.Point(212, 94)
        Me.nudInterval2.Maximum = New Decimal(New Integer() {599, 0, 0, 65536})
        Me.nudInterval2.Name = Localization.ColumnNames.GetString(11110)
        Me.nudInterval2.Size = New System.Drawing.Size(52, 21)
        Me.nudInterval2.TabIndex = 49
        Me.nudInterval2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudInterval2.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'nudInterval3
        '
        Me.nudInterval3.DecimalPlaces = 1
        Me.nudInterval3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudInterval3.Location = New System.Drawing.Point(270, 94)
        Me.nudInterval3.Maximum = New Decimal(New Integer() {599, 0, 0, 65536})
        Me.nudInterval3.Name = Localization.ColumnNames.GetString(11152)
        Me.nudInterval3.Size = New System.Drawing.Size(52, 21)
        Me.nudInterval3.TabIndex = 47
        Me.nudInterval3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudInterval3.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'nudInterval4
        '
        Me.nudInterval4.DecimalPlaces = 1
        Me.nudInterval4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudInterval4.Location = New System.Drawing.Point(325, 94)
        Me.nudInterval4.Maximum = New Decimal(New Integer() {599, 0, 0, 65536})
        Me.nudInterval4.Name = Localization.ColumnNames.GetString(11194)
        Me.nudInterval4.Size = New System.Drawing.Size(52, 21)
        Me.nudInterval4.TabIndex = 20
        Me.nudInterval4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudInterval4.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 18)
        Me.Label6.Name = Localization.ColumnNames.GetString(10500)
        Me.Label6.Size = New System.Drawing.Size(149, 15)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = Localization.ColumnNames.GetString(10516)
        '
        'tbSafetyMessage
        '
        Me.tbSafetyMessage.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbSafetyMessage.Location = New System.Drawing.Point(17, 35)
        Me.tbSafetyMessage.MaxLength = 160
        Me.tbSafetyMessage.Name = Localization.ColumnNames.GetString(10568)
        Me.tbSafetyMessage.Size = New System.Drawing.Size(242, 21)
        Me.tbSafetyMessage.TabIndex = 34
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.Checked = True
        Me.chkChecksum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkChecksum.Location = New System.Drawing.Point(353, 353)
        Me.chkChecksum.Name = Localization.ColumnNames.GetString(7394)
        Me.chkChecksum.Size = New System.Drawing.Size(106, 19)
        Me.chkChecksum.TabIndex = 46
        Me.chkChecksum.Text = Localization.ColumnNames.GetString(7420)
        Me.chkChecksum.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(458, 32)
        Me.btnStop.Name = Localization.ColumnNames.GetString(7460)
        Me.btnStop.Size = New System.Drawing.Size(63, 23)
        Me.btnStop.TabIndex = 24
        Me.btnStop.Text = Localization.ColumnNames.GetString(7478)
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(547, 353)
        Me.btnSave.Name = Localization.ColumnNames.GetString(4384)
        Me.btnSave.Size = New System.Drawing.Size(68, 23)
        Me.btnSave.TabIndex = 63
        Me.btnSave.Text = Localization.ColumnNames.GetString(7448)
        Me.ToolTip1.SetToolTip(Me.btnSave, Localization.ColumnNames.GetString(4410))
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(465, 353)
        Me.btnCancel.Name = Localization.ColumnNames.GetString(4280)
        Me.btnCancel.Size = New System.Drawing.Size(68, 23)
        Me.btnCancel.TabIndex = 62
        Me.btnCancel.Text = Localization.ColumnNames.GetString(4302)
        Me.ToolTip1.SetToolTip(Me.btnCancel, Localization.ColumnNames.GetString(4318))
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(547, 33)
        Me.btnStart.Name = Localization.ColumnNames.GetString(7532)
        Me.btnStart.Size = New System.Drawing.Size(63, 23)
        Me.btnStart.TabIndex = 21
        Me.btnStart.Text = Localization.ColumnNames.GetString(7552)
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'cmsDocument
        '
        Me.cmsDocument.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFloat, Me.tsmiDock, Me.ToolStripSeparator1, Me.tsmiClose})
        Me.cmsDocument.Name = Localization.ColumnNames.GetString(4486)
        Me.cmsDocument.Size = New System.Drawing.Size(149, 76)
        '
        'tsmiFloat
        '
        Me.tsmiFloat.Name = Localization.ColumnNames.GetString(4524)
        Me.tsmiFloat.Size = New System.Drawing.Size(148, 22)
        Me.tsmiFloat.Text = Localization.ColumnNames.GetString(4542)
        '
        'tsmiDock
        '
        Me.tsmiDock.Name = Localization.ColumnNames.GetString(4570)
        Me.tsmiDock.Size = New System.Drawing.Size(148, 22)
        Me.tsmiDock.Text = Localization.ColumnNames.GetString(4586)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = Localization.ColumnNames.GetString(4612)
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        'tsmiClose
        '
        Me.tsmiClose.Name = Localization.ColumnNames.GetString(4654)
        Me.tsmiClose.Size = New System.Drawing.Size(148, 22)
        Me.tsmiClose.Text = Localization.ColumnNames.GetString(4672)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(165, 72)
        Me.Label4.Name = Localization.ColumnNames.GetString(11236)
        Me.Label4.Size = New System.Drawing.Size(68, 15)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = Localization.ColumnNames.GetString(7726)
        '
        'lblRadarPort
        '
        Me.lblRadarPort.AutoSize = True
        Me.lblRadarPort.Location = New System.Drawing.Point(239, 72)
        Me.lblRadarPort.Name = Localization.ColumnNames.GetString(7682)
        Me.lblRadarPort.Size = New System.Drawing.Size(76, 15)
        Me.lblRadarPort.TabIndex = 58
        Me.lblRadarPort.Text = Localization.ColumnNames.GetString(7682)
        '
        'lblAisPort
        '
        Me.lblAisPort.AutoSize = True
        Me.lblAisPort.Location = New System.Drawing.Point(61, 72)
        Me.lblAisPort.Name = Localization.ColumnNames.GetString(7610)
        Me.lblAisPort.Size = New System.Drawing.Size(60, 15)
        Me.lblAisPort.TabIndex = 57
        Me.lblAisPort.Text = Localization.ColumnNames.GetString(7610)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 72)
        Me.Label5.Name = Localization.ColumnNames.GetString(11252)
        Me.Label5.Size = New System.Drawing.Size(52, 15)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = Localization.ColumnNames.GetString(7510)
        '
        'lblRadarPortParameters
        '
        Me.lblRadarPortParameters.AutoSize = True
        Me.lblRadarPortParameters.Location = New System.Drawing.Point(246, 380)
        Me.lblRadarPortParameters.Name = Localization.ColumnNames.GetString(7634)
        Me.lblRadarPortParameters.Size = New System.Drawing.Size(0, 15)
        Me.lblRadarPortParameters.TabIndex = 61
        '
        'lblAisPortParameters
        '
        Me.lblAisPortParameters.AutoSize = True
        Me.lblAisPortParameters.Location = New System.Drawing.Point(76, 380)
        Me.lblAisPortParameters.Name = Localization.ColumnNames.GetString(7566)
        Me.lblAisPortParameters.Size = New System.Drawing.Size(0, 15)
        Me.lblAisPortParameters.TabIndex = 60
        '
        'grpTransmission
        '
        Me.grpTransmission.Controls.Add(Me.chkMsg14Xmit)
        Me.grpTransmission.Controls.Add(Me.cbGPS)
        Me.grpTransmission.Controls.Add(Me.chkLinkGPS)
        Me.grpTransmission.Controls.Add(Me.btnStart)
        Me.grpTransmission.Controls.Add(Me.btnStop)
        Me.grpTransmission.Controls.Add(Me.nudInterval1)
        Me.grpTransmission.Controls.Add(Me.Label5)
        Me.grpTransmission.Controls.Add(Me.Label6)
        Me.grpTransmission.Controls.Add(Me.nudInterval3)
        Me.grpTransmission.Controls.Add(Me.tbSafetyMessage)
        Me.grpTransmission.Controls.Add(Me.nudInterval2)
        Me.grpTransmission.Controls.Add(Me.nudInterval4)
        Me.grpTransmission.Controls.Add(Me.lblRadarPort)
        Me.grpTransmission.Controls.Add(Me.lblAisPort)
        Me.grpTransmission.Controls.Add(Me.Label4)
        Me.grpTransmission.Location = New System.Drawing.Point(11, 382)
        Me.grpTransmission.Name = Localization.ColumnNames.GetString(7752)
        Me.grpTransmission.Size = New System.Drawing.Size(616, 145)
        Me.grpTransmission.TabIndex = 64
        Me.grpTransmission.TabStop = False
        Me.grpTransmission.Text = Localization.ColumnNames.GetString(7774)
        Me.grpTransmission.Visible = False
        '
        'chkMsg14Xmit
        '
        Me.chkMsg14Xmit.AutoSize = True
        Me.chkMsg14Xmit.Location = New System.Drawing.Point(280, 37)
        Me.chkMsg14Xmit.Name = Localization.ColumnNames.GetString(9702)
        Me.chkMsg14Xmit.Size = New System.Drawing.Size(110, 19)
        Me.chkMsg14Xmit.TabIndex = 59
        Me.chkMsg14Xmit.Text = Localization.ColumnNames.GetString(11268)
        Me.chkMsg14Xmit.UseVisualStyleBackColor = True
        '
        'AIS_ClassB_Vessel
        '
        Me.ContextMenuStrip = Me.cmsDocument
        Me.Controls.Add(Me.grpTransmission)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblRadarPortParameters)
        Me.Controls.Add(Me.lblAisPortParameters)
        Me.Controls.Add(Me.grpMessageData)
        Me.Controls.Add(Me.chkChecksum)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font(Localization.ColumnNames.GetString(4700), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = Localization.ColumnNames.GetString(11300)
        Me.Size = New System.Drawing.Size(641, 527)
        Me.Tag = Localization.ColumnNames.GetString(10684)
        Me.grpMessageData.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grpNavigationData.ResumeLayout(False)
        Me.grpNavigationData.PerformLayout()
        Me.grpMessage5.ResumeLayout(False)
        Me.grpShipData.ResumeLayout(False)
        Me.grpShipData.PerformLayout()
        CType(Me.nudInterval1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudInterval2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudInterval3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudInterval4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsDocument.ResumeLayout(False)
        Me.grpTransmission.ResumeLayout(False)
        Me.grpTransmission.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        AddHandler Me.Closing, AddressOf OnDocumentClosing
        AddHandler Me.btnSave.Click, AddressOf OnVesselLoad
        AddHandler Me.lblAisPort.TextChanged, AddressOf CollectPortData
        AddHandler Me.lblRadarPort.TextChanged, AddressOf BuildPortReport
        AddHandler Me.DegreesInputBox1.Leave, AddressOf ParseTotalField
        AddHandler Me.DegreesInputBox2.Leave, AddressOf ParseAmountField
        AddHandler Me.DegreesInputBox1.Enter, AddressOf ClearPrimaryControl
        AddHandler Me.DegreesInputBox2.Enter, AddressOf ClearSecondaryControl
        AddHandler Me.DegreesInputBox1.KeyDown, AddressOf HandleSpaceKeyDown
        AddHandler Me.DegreesInputBox2.KeyDown, AddressOf HandleSpaceKeyDown
        AddHandler Me.chkLinkGPS.CheckedChanged, AddressOf HandleDockLayoutChanged
        AddHandler Me.cbGPS.SelectedIndexChanged, AddressOf HandleDockLayoutChanged

    End Sub

    Friend WithEvents chkAssignedMode As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg22 As System.Windows.Forms.CheckBox
    Friend WithEvents chkBand As System.Windows.Forms.CheckBox
    Friend WithEvents chkDSC As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisplay As System.Windows.Forms.CheckBox
    Friend WithEvents chkUnit As System.Windows.Forms.CheckBox
    Friend WithEvents cbPositionAccuracy As System.Windows.Forms.ComboBox
    Friend WithEvents cbPositionDevice As System.Windows.Forms.ComboBox
    Friend WithEvents lblCargoType As System.Windows.Forms.Label
    Friend WithEvents lblShipType As System.Windows.Forms.Label
    Friend WithEvents cbCargoType As System.Windows.Forms.ComboBox
    Friend WithEvents cbShipType As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Hidden at start.
    ''' </summary>
    Friend WithEvents cbGPS As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Intervals step by 0.1 from 0 up to 59.9, with one decimal place. The Decimal scale word
    ''' 65536 means one decimal digit, so {599,0,0,65536} is 59.9, while {30,0,0,0} has no scale
    ''' and starts the value at 30. The same settings apply to nudInterval2 to nudInterval4.
    ''' </summary>
    Friend WithEvents nudInterval1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudInterval2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudInterval3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudInterval4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmsDocument As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClose As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This group is hidden at layout time. Start, Stop, the intervals, the safety message and
    ''' the port labels stay out of view until code sets Visible.
    ''' </summary>
    Friend WithEvents grpTransmission As System.Windows.Forms.GroupBox

End Class
