Partial Class AIS_ClassB_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument

    Private _components As System.ComponentModel.IContainer
    Friend WithEvents grpMessageData As System.Windows.Forms.GroupBox
    Friend WithEvents grpMessage5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents grpShipData As System.Windows.Forms.GroupBox
    Friend WithEvents chkMsg14Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg19Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg18Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg24Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents TtmCheck As System.Windows.Forms.CheckBox
    Friend WithEvents TllCheck As System.Windows.Forms.CheckBox
    Friend WithEvents lblDraught As System.Windows.Forms.Label
    Friend WithEvents tbDraught As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbVendorId As System.Windows.Forms.TextBox
    Friend WithEvents lblCallSign As System.Windows.Forms.Label
    Friend WithEvents tbCallSign As System.Windows.Forms.TextBox
    Friend WithEvents chkAssignedModeFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkDte As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg22Flag As System.Windows.Forms.CheckBox
    Friend WithEvents chkBandFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkDscFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisplayFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkUnitFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkOwnShip As System.Windows.Forms.CheckBox
    Friend WithEvents cmbPositionAccuracy As System.Windows.Forms.ComboBox
    Friend WithEvents lblPositionAccuracy As System.Windows.Forms.Label
    Friend WithEvents chkRaim As System.Windows.Forms.CheckBox
    Friend WithEvents pnlDimensions As System.Windows.Forms.Panel
    Friend WithEvents cmbPositionDevice As System.Windows.Forms.ComboBox
    Friend WithEvents lblPositionDevice As System.Windows.Forms.Label
    Friend WithEvents lblDimD As System.Windows.Forms.Label
    Friend WithEvents lblDimC As System.Windows.Forms.Label
    Friend WithEvents lblDimB As System.Windows.Forms.Label
    Friend WithEvents lblDimA As System.Windows.Forms.Label
    Friend WithEvents tbDimD As System.Windows.Forms.TextBox
    Friend WithEvents tbDimC As System.Windows.Forms.TextBox
    Friend WithEvents tbDimA As System.Windows.Forms.TextBox
    Friend WithEvents tbDimB As System.Windows.Forms.TextBox
    Friend WithEvents lblTypeOfCargo As System.Windows.Forms.Label
    Friend WithEvents lblTypeOfShip As System.Windows.Forms.Label
    Friend WithEvents cmbTypeOfCargo As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTypeOfShip As System.Windows.Forms.ComboBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents lblMmsi As System.Windows.Forms.Label
    Friend WithEvents tbMmsi As System.Windows.Forms.TextBox
    Friend WithEvents tbSafetyMessage As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents lblPortParameters As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AIS_ClassB_frmUpdate))
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
        Me.grpMessageData = New System.Windows.Forms.GroupBox()
        Me.grpMessage5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkMsg14Xmit = New System.Windows.Forms.CheckBox()
        Me.chkMsg19Xmit = New System.Windows.Forms.CheckBox()
        Me.chkMsg18Xmit = New System.Windows.Forms.CheckBox()
        Me.chkMsg24Xmit = New System.Windows.Forms.CheckBox()
        Me.grpShipData = New System.Windows.Forms.GroupBox()
        Me.TtmCheck = New System.Windows.Forms.CheckBox()
        Me.TllCheck = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblDraught = New System.Windows.Forms.Label()
        Me.tbDraught = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbVendorId = New System.Windows.Forms.TextBox()
        Me.lblCallSign = New System.Windows.Forms.Label()
        Me.tbCallSign = New System.Windows.Forms.TextBox()
        Me.chkAssignedModeFlag = New System.Windows.Forms.CheckBox()
        Me.chkDte = New System.Windows.Forms.CheckBox()
        Me.chkMsg22Flag = New System.Windows.Forms.CheckBox()
        Me.chkBandFlag = New System.Windows.Forms.CheckBox()
        Me.chkDscFlag = New System.Windows.Forms.CheckBox()
        Me.chkDisplayFlag = New System.Windows.Forms.CheckBox()
        Me.chkUnitFlag = New System.Windows.Forms.CheckBox()
        Me.chkOwnShip = New System.Windows.Forms.CheckBox()
        Me.cmbPositionAccuracy = New System.Windows.Forms.ComboBox()
        Me.lblPositionAccuracy = New System.Windows.Forms.Label()
        Me.chkRaim = New System.Windows.Forms.CheckBox()
        Me.pnlDimensions = New System.Windows.Forms.Panel()
        Me.cmbPositionDevice = New System.Windows.Forms.ComboBox()
        Me.lblPositionDevice = New System.Windows.Forms.Label()
        Me.lblDimD = New System.Windows.Forms.Label()
        Me.lblDimC = New System.Windows.Forms.Label()
        Me.lblDimB = New System.Windows.Forms.Label()
        Me.lblDimA = New System.Windows.Forms.Label()
        Me.tbDimD = New System.Windows.Forms.TextBox()
        Me.tbDimC = New System.Windows.Forms.TextBox()
        Me.tbDimA = New System.Windows.Forms.TextBox()
        Me.tbDimB = New System.Windows.Forms.TextBox()
        Me.lblTypeOfCargo = New System.Windows.Forms.Label()
        Me.lblTypeOfShip = New System.Windows.Forms.Label()
        Me.cmbTypeOfCargo = New System.Windows.Forms.ComboBox()
        Me.cmbTypeOfShip = New System.Windows.Forms.ComboBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.lblMmsi = New System.Windows.Forms.Label()
        Me.tbMmsi = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbSafetyMessage = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me._components)
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblPortParameters = New System.Windows.Forms.Label()
        Me.grpMessageData.SuspendLayout()
        Me.grpMessage5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.grpShipData.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpMessageData
        '
        Me.grpMessageData.Controls.Add(Me.grpMessage5)
        Me.grpMessageData.Location = New System.Drawing.Point(3, 3)
        Me.grpMessageData.Name = Localization.ColumnNames.GetString(174)
        Me.grpMessageData.Size = New System.Drawing.Size(708, 318)
        Me.grpMessageData.TabIndex = 18
        Me.grpMessageData.TabStop = False
        Me.grpMessageData.Text = Localization.ColumnNames.GetString(9540)
        '
        'grpMessage5
        '
        Me.grpMessage5.Controls.Add(Me.GroupBox1)
        Me.grpMessage5.Controls.Add(Me.GroupBox7)
        Me.grpMessage5.Controls.Add(Me.grpShipData)
        Me.grpMessage5.Controls.Add(Me.Label6)
        Me.grpMessage5.Controls.Add(Me.tbSafetyMessage)
        Me.grpMessage5.Location = New System.Drawing.Point(6, 26)
        Me.grpMessage5.Name = Localization.ColumnNames.GetString(246)
        Me.grpMessage5.Size = New System.Drawing.Size(697, 274)
        Me.grpMessage5.TabIndex = 19
        Me.grpMessage5.TabStop = False
        Me.grpMessage5.Text = Localization.ColumnNames.GetString(9580)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkMsg14Xmit)
        Me.GroupBox1.Controls.Add(Me.chkMsg19Xmit)
        Me.GroupBox1.Controls.Add(Me.chkMsg18Xmit)
        Me.GroupBox1.Controls.Add(Me.chkMsg24Xmit)
        Me.GroupBox1.Location = New System.Drawing.Point(240, 208)
        Me.GroupBox1.Name = Localization.ColumnNames.GetString(7752)
        Me.GroupBox1.Size = New System.Drawing.Size(288, 53)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = Localization.ColumnNames.GetString(9656)
        '
        'chkMsg14Xmit
        '
        Me.chkMsg14Xmit.AutoSize = True
        Me.chkMsg14Xmit.Location = New System.Drawing.Point(13, 26)
        Me.chkMsg14Xmit.Name = Localization.ColumnNames.GetString(9702)
        Me.chkMsg14Xmit.Size = New System.Drawing.Size(67, 19)
        Me.chkMsg14Xmit.TabIndex = 59
        Me.chkMsg14Xmit.Text = Localization.ColumnNames.GetString(9730)
        Me.chkMsg14Xmit.UseVisualStyleBackColor = True
        '
        'chkMsg19Xmit
        '
        Me.chkMsg19Xmit.AutoSize = True
        Me.chkMsg19Xmit.Checked = True
        Me.chkMsg19Xmit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMsg19Xmit.Location = New System.Drawing.Point(150, 28)
        Me.chkMsg19Xmit.Name = Localization.ColumnNames.GetString(9746)
        Me.chkMsg19Xmit.Size = New System.Drawing.Size(67, 19)
        Me.chkMsg19Xmit.TabIndex = 57
        Me.chkMsg19Xmit.Text = Localization.ColumnNames.GetString(9774)
        Me.chkMsg19Xmit.UseVisualStyleBackColor = True
        '
        'chkMsg18Xmit
        '
        Me.chkMsg18Xmit.AutoSize = True
        Me.chkMsg18Xmit.Checked = True
        Me.chkMsg18Xmit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMsg18Xmit.Location = New System.Drawing.Point(80, 28)
        Me.chkMsg18Xmit.Name = Localization.ColumnNames.GetString(9790)
        Me.chkMsg18Xmit.Size = New System.Drawing.Size(67, 19)
        Me.chkMsg18Xmit.TabIndex = 56
        Me.chkMsg18Xmit.Text = Localization.ColumnNames.GetString(9818)
        Me.chkMsg18Xmit.UseVisualStyleBackColor = True
        '
        'chkMsg24Xmit
        '
        Me.chkMsg24Xmit.AutoSize = True
        Me.chkMsg24Xmit.Location = New System.Drawing.Point(221, 28)
        Me.chkMsg24Xmit.Name = Localization.ColumnNames.GetString(9834)
        Me.chkMsg24Xmit.Size = New System.Drawing.Size(67, 19)
        Me.chkMsg24Xmit.TabIndex = 58
        Me.chkMsg24Xmit.Text = Localization.ColumnNames.GetString(9862)
        Me.chkMsg24Xmit.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TtmCheck)
        Me.GroupBox7.Controls.Add(Me.TllCheck)
        Me.GroupBox7.Location = New System.Drawing.Point(534, 208)
        Me.GroupBox7.Name = Localization.ColumnNames.GetString(348)
        Me.GroupBox7.Size = New System.Drawing.Size(157, 53)
        Me.GroupBox7.TabIndex = 24
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = Localization.ColumnNames.GetString(370)
        Me.GroupBox7.Visible = False
        '
        'TtmCheck
        '
        Me.TtmCheck.AutoSize = True
        Me.TtmCheck.Location = New System.Drawing.Point(68, 28)
        Me.TtmCheck.Name = Localization.ColumnNames.GetString(420)
        Me.TtmCheck.Size = New System.Drawing.Size(51, 19)
        Me.TtmCheck.TabIndex = 2
        Me.TtmCheck.Text = Localization.ColumnNames.GetString(436)
        Me.TtmCheck.UseVisualStyleBackColor = True
        '
        'TllCheck
        '
        Me.TllCheck.AutoSize = True
        Me.TllCheck.Location = New System.Drawing.Point(17, 28)
        Me.TllCheck.Name = Localization.ColumnNames.GetString(446)
        Me.TllCheck.Size = New System.Drawing.Size(47, 19)
        Me.TllCheck.TabIndex = 1
        Me.TllCheck.Text = Localization.ColumnNames.GetString(462)
        Me.TllCheck.UseVisualStyleBackColor = True
        '
        'grpShipData
        '
        Me.grpShipData.Controls.Add(Me.lblDraught)
        Me.grpShipData.Controls.Add(Me.tbDraught)
        Me.grpShipData.Controls.Add(Me.Label3)
        Me.grpShipData.Controls.Add(Me.tbVendorId)
        Me.grpShipData.Controls.Add(Me.lblCallSign)
        Me.grpShipData.Controls.Add(Me.tbCallSign)
        Me.grpShipData.Controls.Add(Me.chkAssignedModeFlag)
        Me.grpShipData.Controls.Add(Me.chkDte)
        Me.grpShipData.Controls.Add(Me.chkMsg22Flag)
        Me.grpShipData.Controls.Add(Me.chkBandFlag)
        Me.grpShipData.Controls.Add(Me.chkDscFlag)
        Me.grpShipData.Controls.Add(Me.chkDisplayFlag)
        Me.grpShipData.Controls.Add(Me.chkUnitFlag)
        Me.grpShipData.Controls.Add(Me.chkOwnShip)
        Me.grpShipData.Controls.Add(Me.cmbPositionAccuracy)
        Me.grpShipData.Controls.Add(Me.lblPositionAccuracy)
        Me.grpShipData.Controls.Add(Me.chkRaim)
        Me.grpShipData.Controls.Add(Me.pnlDimensions)
        Me.grpShipData.Controls.Add(Me.cmbPositionDevice)
        Me.grpShipData.Controls.Add(Me.lblPositionDevice)
        Me.grpShipData.Controls.Add(Me.lblDimD)
        Me.grpShipData.Controls.Add(Me.lblDimC)
        Me.grpShipData.Controls.Add(Me.lblDimB)
        Me.grpShipData.Controls.Add(Me.lblDimA)
        Me.grpShipData.Controls.Add(Me.tbDimD)
        Me.grpShipData.Controls.Add(Me.tbDimC)
        Me.grpShipData.Controls.Add(Me.tbDimA)
        Me.grpShipData.Controls.Add(Me.tbDimB)
        Me.grpShipData.Controls.Add(Me.lblTypeOfCargo)
        Me.grpShipData.Controls.Add(Me.lblTypeOfShip)
        Me.grpShipData.Controls.Add(Me.cmbTypeOfCargo)
        Me.grpShipData.Controls.Add(Me.cmbTypeOfShip)
        Me.grpShipData.Controls.Add(Me.lblName)
        Me.grpShipData.Controls.Add(Me.tbName)
        Me.grpShipData.Controls.Add(Me.lblMmsi)
        Me.grpShipData.Controls.Add(Me.tbMmsi)
        Me.grpShipData.Location = New System.Drawing.Point(7, 19)
        Me.grpShipData.Name = Localization.ColumnNames.GetString(794)
        Me.grpShipData.Size = New System.Drawing.Size(685, 183)
        Me.grpShipData.TabIndex = 0
        Me.grpShipData.TabStop = False
        Me.grpShipData.Text = Localization.ColumnNames.GetString(820)
        '
        'lblDraught
        '
        Me.lblDraught.AutoSize = True
        Me.lblDraught.Location = New System.Drawing.Point(412, 139)
        Me.lblDraught.Name = Localization.ColumnNames.GetString(842)
        Me.lblDraught.Size = New System.Drawing.Size(80, 15)
        Me.lblDraught.TabIndex = 41
        Me.lblDraught.Text = Localization.ColumnNames.GetString(866)
        '
        'tbDraught
        '
        Me.tbDraught.Location = New System.Drawing.Point(417, 154)
        Me.tbDraught.MaxLength = 10
        Me.tbDraught.Name = Localization.ColumnNames.GetString(1088)
        Me.tbDraught.Size = New System.Drawing.Size(54, 21)
        Me.tbDraught.TabIndex = 40
        Me.tbDraught.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tbDraught, Localization.ColumnNames.GetString(1110))
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(132, 139)
        Me.Label3.Name = Localization.ColumnNames.GetString(7710)
        Me.Label3.Size = New System.Drawing.Size(87, 15)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = Localization.ColumnNames.GetString(9878)
        '
        'tbVendorId
        '
        Me.tbVendorId.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbVendorId.Location = New System.Drawing.Point(135, 155)
        Me.tbVendorId.MaxLength = 7
        Me.tbVendorId.Name = Localization.ColumnNames.GetString(9912)
        Me.tbVendorId.Size = New System.Drawing.Size(168, 21)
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
        Me.tbCallSign.Size = New System.Drawing.Size(90, 21)
        Me.tbCallSign.TabIndex = 36
        '
        'chkAssignedModeFlag
        '
        Me.chkAssignedModeFlag.AutoSize = True
        Me.chkAssignedModeFlag.Location = New System.Drawing.Point(513, 100)
        Me.chkAssignedModeFlag.Name = Localization.ColumnNames.GetString(10014)
        Me.chkAssignedModeFlag.Size = New System.Drawing.Size(134, 19)
        Me.chkAssignedModeFlag.TabIndex = 33
        Me.chkAssignedModeFlag.Text = Localization.ColumnNames.GetString(10056)
        Me.chkAssignedModeFlag.UseVisualStyleBackColor = True
        '
        'chkDte
        '
        Me.chkDte.AutoSize = True
        Me.chkDte.Location = New System.Drawing.Point(513, 117)
        Me.chkDte.Name = Localization.ColumnNames.GetString(10096)
        Me.chkDte.Size = New System.Drawing.Size(50, 19)
        Me.chkDte.TabIndex = 32
        Me.chkDte.Text = Localization.ColumnNames.GetString(10112)
        Me.chkDte.UseVisualStyleBackColor = True
        '
        'chkMsg22Flag
        '
        Me.chkMsg22Flag.AutoSize = True
        Me.chkMsg22Flag.Location = New System.Drawing.Point(513, 83)
        Me.chkMsg22Flag.Name = Localization.ColumnNames.GetString(10122)
        Me.chkMsg22Flag.Size = New System.Drawing.Size(131, 19)
        Me.chkMsg22Flag.TabIndex = 29
        Me.chkMsg22Flag.Text = Localization.ColumnNames.GetString(10150)
        Me.chkMsg22Flag.UseVisualStyleBackColor = True
        '
        'chkBandFlag
        '
        Me.chkBandFlag.AutoSize = True
        Me.chkBandFlag.Location = New System.Drawing.Point(513, 66)
        Me.chkBandFlag.Name = Localization.ColumnNames.GetString(10190)
        Me.chkBandFlag.Size = New System.Drawing.Size(121, 19)
        Me.chkBandFlag.TabIndex = 28
        Me.chkBandFlag.Text = Localization.ColumnNames.GetString(10216)
        Me.chkBandFlag.UseVisualStyleBackColor = True
        '
        'chkDscFlag
        '
        Me.chkDscFlag.AutoSize = True
        Me.chkDscFlag.Location = New System.Drawing.Point(513, 49)
        Me.chkDscFlag.Name = Localization.ColumnNames.GetString(10254)
        Me.chkDscFlag.Size = New System.Drawing.Size(118, 19)
        Me.chkDscFlag.TabIndex = 27
        Me.chkDscFlag.Text = Localization.ColumnNames.GetString(10278)
        Me.chkDscFlag.UseVisualStyleBackColor = True
        '
        'chkDisplayFlag
        '
        Me.chkDisplayFlag.AutoSize = True
        Me.chkDisplayFlag.Location = New System.Drawing.Point(513, 32)
        Me.chkDisplayFlag.Name = Localization.ColumnNames.GetString(10314)
        Me.chkDisplayFlag.Size = New System.Drawing.Size(131, 19)
        Me.chkDisplayFlag.TabIndex = 26
        Me.chkDisplayFlag.Text = Localization.ColumnNames.GetString(10346)
        Me.chkDisplayFlag.UseVisualStyleBackColor = True
        '
        'chkUnitFlag
        '
        Me.chkUnitFlag.AutoSize = True
        Me.chkUnitFlag.Location = New System.Drawing.Point(513, 15)
        Me.chkUnitFlag.Name = Localization.ColumnNames.GetString(10390)
        Me.chkUnitFlag.Size = New System.Drawing.Size(113, 19)
        Me.chkUnitFlag.TabIndex = 25
        Me.chkUnitFlag.Text = Localization.ColumnNames.GetString(10416)
        Me.chkUnitFlag.UseVisualStyleBackColor = True
        '
        'chkOwnShip
        '
        Me.chkOwnShip.AutoSize = True
        Me.chkOwnShip.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkOwnShip.Location = New System.Drawing.Point(201, 11)
        Me.chkOwnShip.Name = Localization.ColumnNames.GetString(894)
        Me.chkOwnShip.Size = New System.Drawing.Size(113, 19)
        Me.chkOwnShip.TabIndex = 2
        Me.chkOwnShip.Text = Localization.ColumnNames.GetString(918)
        Me.chkOwnShip.UseVisualStyleBackColor = True
        Me.chkOwnShip.Visible = False
        '
        'cmbPositionAccuracy
        '
        Me.cmbPositionAccuracy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPositionAccuracy.FormattingEnabled = True
        Me.cmbPositionAccuracy.Items.AddRange(New Object() {Localization.ColumnNames.GetString(2120), Localization.ColumnNames.GetString(2156)})
        Me.cmbPositionAccuracy.Location = New System.Drawing.Point(6, 154)
        Me.cmbPositionAccuracy.Name = Localization.ColumnNames.GetString(2192)
        Me.cmbPositionAccuracy.Size = New System.Drawing.Size(116, 23)
        Me.cmbPositionAccuracy.TabIndex = 12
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
        'chkRaim
        '
        Me.chkRaim.AutoSize = True
        Me.chkRaim.Location = New System.Drawing.Point(513, 135)
        Me.chkRaim.Name = Localization.ColumnNames.GetString(950)
        Me.chkRaim.Size = New System.Drawing.Size(56, 19)
        Me.chkRaim.TabIndex = 24
        Me.chkRaim.Text = Localization.ColumnNames.GetString(6934)
        Me.chkRaim.UseVisualStyleBackColor = True
        '
        'pnlDimensions
        '
        Me.pnlDimensions.BackgroundImage = CType(resources.GetObject(Localization.ColumnNames.GetString(1158)), System.Drawing.Image)
        Me.pnlDimensions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDimensions.Location = New System.Drawing.Point(417, 17)
        Me.pnlDimensions.Name = Localization.ColumnNames.GetString(1220)
        Me.pnlDimensions.Size = New System.Drawing.Size(55, 80)
        Me.pnlDimensions.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.pnlDimensions, Localization.ColumnNames.GetString(1250))
        '
        'cmbPositionDevice
        '
        Me.cmbPositionDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPositionDevice.FormattingEnabled = True
        Me.cmbPositionDevice.Items.AddRange(New Object() {Localization.ColumnNames.GetString(1792), Localization.ColumnNames.GetString(1826), Localization.ColumnNames.GetString(1844), Localization.ColumnNames.GetString(1870), Localization.ColumnNames.GetString(1904), Localization.ColumnNames.GetString(1930), Localization.ColumnNames.GetString(1954), Localization.ColumnNames.GetString(2000), Localization.ColumnNames.GetString(2028), Localization.ColumnNames.GetString(2054), "", ""})
        Me.cmbPositionDevice.Location = New System.Drawing.Point(6, 115)
        Me.cmbPositionDevice.Name = Localization.ColumnNames.GetString(2082)
        Me.cmbPositionDevice.Size = New System.Drawing.Size(116, 23)
        Me.cmbPositionDevice.TabIndex = 13
        '
        'lblPositionDevice
        '
        Me.lblPositionDevice.AutoSize = True
        Me.lblPositionDevice.Location = New System.Drawing.Point(2, 99)
        Me.lblPositionDevice.Name = Localization.ColumnNames.GetString(1720)
        Me.lblPositionDevice.Size = New System.Drawing.Size(91, 15)
        Me.lblPositionDevice.TabIndex = 14
        Me.lblPositionDevice.Text = Localization.ColumnNames.GetString(1758)
        '
        'lblDimD
        '
        Me.lblDimD.AutoSize = True
        Me.lblDimD.Location = New System.Drawing.Point(412, 100)
        Me.lblDimD.Name = Localization.ColumnNames.GetString(1298)
        Me.lblDimD.Size = New System.Drawing.Size(67, 15)
        Me.lblDimD.TabIndex = 23
        Me.lblDimD.Text = Localization.ColumnNames.GetString(6946)
        '
        'lblDimC
        '
        Me.lblDimC.AutoSize = True
        Me.lblDimC.Location = New System.Drawing.Point(341, 100)
        Me.lblDimC.Name = Localization.ColumnNames.GetString(1398)
        Me.lblDimC.Size = New System.Drawing.Size(66, 15)
        Me.lblDimC.TabIndex = 22
        Me.lblDimC.Text = Localization.ColumnNames.GetString(6970)
        '
        'lblDimB
        '
        Me.lblDimB.AutoSize = True
        Me.lblDimB.Location = New System.Drawing.Point(343, 56)
        Me.lblDimB.Name = Localization.ColumnNames.GetString(1438)
        Me.lblDimB.Size = New System.Drawing.Size(66, 15)
        Me.lblDimB.TabIndex = 21
        Me.lblDimB.Text = Localization.ColumnNames.GetString(6994)
        '
        'lblDimA
        '
        Me.lblDimA.AutoSize = True
        Me.lblDimA.Location = New System.Drawing.Point(341, 16)
        Me.lblDimA.Name = Localization.ColumnNames.GetString(1478)
        Me.lblDimA.Size = New System.Drawing.Size(65, 15)
        Me.lblDimA.TabIndex = 20
        Me.lblDimA.Text = Localization.ColumnNames.GetString(7018)
        '
        'tbDimD
        '
        Me.tbDimD.Location = New System.Drawing.Point(418, 115)
        Me.tbDimD.Name = Localization.ColumnNames.GetString(1572)
        Me.tbDimD.Size = New System.Drawing.Size(54, 21)
        Me.tbDimD.TabIndex = 17
        Me.tbDimD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbDimC
        '
        Me.tbDimC.Location = New System.Drawing.Point(347, 115)
        Me.tbDimC.Name = Localization.ColumnNames.GetString(1518)
        Me.tbDimC.Size = New System.Drawing.Size(54, 21)
        Me.tbDimC.TabIndex = 19
        Me.tbDimC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbDimA
        '
        Me.tbDimA.Location = New System.Drawing.Point(347, 31)
        Me.tbDimA.Name = Localization.ColumnNames.GetString(1546)
        Me.tbDimA.Size = New System.Drawing.Size(54, 21)
        Me.tbDimA.TabIndex = 18
        Me.tbDimA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbDimB
        '
        Me.tbDimB.Location = New System.Drawing.Point(346, 72)
        Me.tbDimB.Name = Localization.ColumnNames.GetString(1610)
        Me.tbDimB.Size = New System.Drawing.Size(54, 21)
        Me.tbDimB.TabIndex = 16
        Me.tbDimB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTypeOfCargo
        '
        Me.lblTypeOfCargo.AutoSize = True
        Me.lblTypeOfCargo.Location = New System.Drawing.Point(132, 99)
        Me.lblTypeOfCargo.Name = Localization.ColumnNames.GetString(2234)
        Me.lblTypeOfCargo.Size = New System.Drawing.Size(82, 15)
        Me.lblTypeOfCargo.TabIndex = 11
        Me.lblTypeOfCargo.Text = Localization.ColumnNames.GetString(2266)
        '
        'lblTypeOfShip
        '
        Me.lblTypeOfShip.AutoSize = True
        Me.lblTypeOfShip.Location = New System.Drawing.Point(99, 56)
        Me.lblTypeOfShip.Name = Localization.ColumnNames.GetString(2296)
        Me.lblTypeOfShip.Size = New System.Drawing.Size(74, 15)
        Me.lblTypeOfShip.TabIndex = 10
        Me.lblTypeOfShip.Text = Localization.ColumnNames.GetString(2326)
        '
        'cmbTypeOfCargo
        '
        Me.cmbTypeOfCargo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTypeOfCargo.FormattingEnabled = True
        Me.cmbTypeOfCargo.Items.AddRange(New Object() {Localization.ColumnNames.GetString(1792), Localization.ColumnNames.GetString(2354), Localization.ColumnNames.GetString(2420), Localization.ColumnNames.GetString(2486), Localization.ColumnNames.GetString(2552), Localization.ColumnNames.GetString(2618), Localization.ColumnNames.GetString(2646), Localization.ColumnNames.GetString(2674), Localization.ColumnNames.GetString(2702), Localization.ColumnNames.GetString(2054)})
        Me.cmbTypeOfCargo.Location = New System.Drawing.Point(135, 115)
        Me.cmbTypeOfCargo.Name = Localization.ColumnNames.GetString(2730)
        Me.cmbTypeOfCargo.Size = New System.Drawing.Size(168, 23)
        Me.cmbTypeOfCargo.TabIndex = 9
        '
        'cmbTypeOfShip
        '
        Me.cmbTypeOfShip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTypeOfShip.FormattingEnabled = True
        Me.cmbTypeOfShip.Items.AddRange(New Object() {Localization.ColumnNames.GetString(7042), Localization.ColumnNames.GetString(2794), Localization.ColumnNames.GetString(2824), Localization.ColumnNames.GetString(2878), Localization.ColumnNames.GetString(2924), Localization.ColumnNames.GetString(2968), Localization.ColumnNames.GetString(3042), Localization.ColumnNames.GetString(3112), Localization.ColumnNames.GetString(3198), Localization.ColumnNames.GetString(3266), Localization.ColumnNames.GetString(3312), Localization.ColumnNames.GetString(3360), Localization.ColumnNames.GetString(3406), Localization.ColumnNames.GetString(3452), Localization.ColumnNames.GetString(3472), Localization.ColumnNames.GetString(3510), Localization.ColumnNames.GetString(3530), Localization.ColumnNames.GetString(3550), Localization.ColumnNames.GetString(3586), Localization.ColumnNames.GetString(3662), Localization.ColumnNames.GetString(3724), Localization.ColumnNames.GetString(3752), Localization.ColumnNames.GetString(3780), Localization.ColumnNames.GetString(3828), Localization.ColumnNames.GetString(3878), Localization.ColumnNames.GetString(3920), Localization.ColumnNames.GetString(3954), Localization.ColumnNames.GetString(3980), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""})
        Me.cmbTypeOfShip.Location = New System.Drawing.Point(102, 72)
        Me.cmbTypeOfShip.Name = Localization.ColumnNames.GetString(4004)
        Me.cmbTypeOfShip.Size = New System.Drawing.Size(201, 23)
        Me.cmbTypeOfShip.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(99, 16)
        Me.lblName.Name = Localization.ColumnNames.GetString(4184)
        Me.lblName.Size = New System.Drawing.Size(93, 15)
        Me.lblName.TabIndex = 3
        Me.lblName.Text = Localization.ColumnNames.GetString(4202)
        '
        'tbName
        '
        Me.tbName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbName.Location = New System.Drawing.Point(102, 32)
        Me.tbName.MaxLength = 20
        Me.tbName.Name = Localization.ColumnNames.GetString(4234)
        Me.tbName.Size = New System.Drawing.Size(201, 21)
        Me.tbName.TabIndex = 2
        '
        'lblMmsi
        '
        Me.lblMmsi.AutoSize = True
        Me.lblMmsi.Location = New System.Drawing.Point(3, 16)
        Me.lblMmsi.Name = Localization.ColumnNames.GetString(1354)
        Me.lblMmsi.Size = New System.Drawing.Size(86, 15)
        Me.lblMmsi.TabIndex = 1
        Me.lblMmsi.Text = Localization.ColumnNames.GetString(1372)
        '
        'tbMmsi
        '
        Me.tbMmsi.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbMmsi.Location = New System.Drawing.Point(6, 33)
        Me.tbMmsi.MaxLength = 9
        Me.tbMmsi.Name = Localization.ColumnNames.GetString(1338)
        Me.tbMmsi.Size = New System.Drawing.Size(90, 21)
        Me.tbMmsi.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.tbMmsi, Localization.ColumnNames.GetString(10454))
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 205)
        Me.Label6.Name = Localization.ColumnNames.GetString(10500)
        Me.Label6.Size = New System.Drawing.Size(149, 15)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = Localization.ColumnNames.GetString(10516)
        '
        'tbSafetyMessage
        '
        Me.tbSafetyMessage.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbSafetyMessage.Location = New System.Drawing.Point(10, 222)
        Me.tbSafetyMessage.MaxLength = 160
        Me.tbSafetyMessage.Multiline = True
        Me.tbSafetyMessage.Name = Localization.ColumnNames.GetString(10568)
        Me.tbSafetyMessage.Size = New System.Drawing.Size(224, 38)
        Me.tbSafetyMessage.TabIndex = 34
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(623, 327)
        Me.btnSave.Name = Localization.ColumnNames.GetString(4384)
        Me.btnSave.Size = New System.Drawing.Size(88, 23)
        Me.btnSave.TabIndex = 27
        Me.btnSave.Text = Localization.ColumnNames.GetString(4402)
        Me.ToolTip1.SetToolTip(Me.btnSave, Localization.ColumnNames.GetString(4410))
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(529, 327)
        Me.btnCancel.Name = Localization.ColumnNames.GetString(4280)
        Me.btnCancel.Size = New System.Drawing.Size(88, 23)
        Me.btnCancel.TabIndex = 26
        Me.btnCancel.Text = Localization.ColumnNames.GetString(4302)
        Me.ToolTip1.SetToolTip(Me.btnCancel, Localization.ColumnNames.GetString(4318))
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFloat, Me.tsDock, Me.ToolStripSeparator1, Me.tsClose})
        Me.ContextMenuStrip1.Name = Localization.ColumnNames.GetString(4486)
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(149, 76)
        '
        'tsFloat
        '
        Me.tsFloat.Name = Localization.ColumnNames.GetString(4524)
        Me.tsFloat.Size = New System.Drawing.Size(148, 22)
        Me.tsFloat.Text = Localization.ColumnNames.GetString(4542)
        '
        'tsDock
        '
        Me.tsDock.Name = Localization.ColumnNames.GetString(4570)
        Me.tsDock.Size = New System.Drawing.Size(148, 22)
        Me.tsDock.Text = Localization.ColumnNames.GetString(4586)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = Localization.ColumnNames.GetString(4612)
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        'tsClose
        '
        Me.tsClose.Name = Localization.ColumnNames.GetString(4654)
        Me.tsClose.Size = New System.Drawing.Size(148, 22)
        Me.tsClose.Text = Localization.ColumnNames.GetString(4672)
        '
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = True
        Me.lblPortParameters.Location = New System.Drawing.Point(95, 376)
        Me.lblPortParameters.Name = Localization.ColumnNames.GetString(10602)
        Me.lblPortParameters.Size = New System.Drawing.Size(0, 15)
        Me.lblPortParameters.TabIndex = 25
        '
        'AIS_ClassB_frmUpdate
        '
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.grpMessageData)
        Me.Controls.Add(Me.lblPortParameters)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font(Localization.ColumnNames.GetString(4700), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = Localization.ColumnNames.GetString(10640)
        Me.Size = New System.Drawing.Size(725, 414)
        Me.Tag = Localization.ColumnNames.GetString(10684)
        Me.grpMessageData.ResumeLayout(False)
        Me.grpMessage5.ResumeLayout(False)
        Me.grpMessage5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.grpShipData.ResumeLayout(False)
        Me.grpShipData.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
        AddHandler Me.Load, AddressOf SendPositionUpdate
        AddHandler Me.Closing, AddressOf HandleDockControlClosing
        AddHandler Me.btnSave.Click, AddressOf OnUpdateRequested
        AddHandler Me.btnCancel.Click, AddressOf OnReloadClicked
        AddHandler Me.tsFloat.Click, AddressOf OnFormShown
        AddHandler Me.tsDock.Click, AddressOf OnOpenWindowClicked
        AddHandler Me.tsClose.Click, AddressOf OnRefreshClicked

    End Sub

End Class
