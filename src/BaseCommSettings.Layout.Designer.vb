Partial Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BaseCommSettings))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules
        Me.OkButton = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me.HandShakingCheckBox = New System.Windows.Forms.CheckBox
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ReloadButton = New System.Windows.Forms.Button
        Me.CommSettingsGrid = New System.Windows.Forms.DataGridView
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.UdpGrid = New System.Windows.Forms.DataGridView
        Me.TagColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IpAddressColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LocalPortColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RemotePortColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TtlColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SettingsSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.SettingsDataSet = New dsSettings
        Me.PortSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.UdpDataSet = New dsSettings
        Me.UdpSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.CommSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.InfoLabel = New System.Windows.Forms.Label
        Me.PortNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BaudRateColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ParityColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataBitsColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.StopBitsColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CommSettingsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.UdpGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PortSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UdpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UdpSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(504, 390)
        Me.OkButton.Name = Localization.ColumnNames.GetString(11512)
        Me.OkButton.Size = New System.Drawing.Size(102, 23)
        Me.OkButton.TabIndex = 4
        Me.OkButton.Text = Localization.ColumnNames.GetString(11526)
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'HandShakingCheckBox
        '
        Me.HandShakingCheckBox.AutoSize = True
        Me.HandShakingCheckBox.Location = New System.Drawing.Point(15, 310)
        Me.HandShakingCheckBox.Name = Localization.ColumnNames.GetString(11558)
        Me.HandShakingCheckBox.Size = New System.Drawing.Size(177, 19)
        Me.HandShakingCheckBox.TabIndex = 8
        Me.HandShakingCheckBox.Text = Localization.ColumnNames.GetString(11596)
        Me.ToolTip.SetToolTip(Me.HandShakingCheckBox, Localization.ColumnNames.GetString(11646))
        Me.HandShakingCheckBox.UseVisualStyleBackColor = True
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage1)
        Me.TabControl.Controls.Add(Me.TabPage2)
        Me.TabControl.Location = New System.Drawing.Point(19, 21)
        Me.TabControl.Name = Localization.ColumnNames.GetString(11704)
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(603, 345)
        Me.TabControl.TabIndex = 8
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = Localization.ColumnNames.GetString(11730)
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(595, 317)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = Localization.ColumnNames.GetString(11750)
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSize = True
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.HandShakingCheckBox)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.ReloadButton)
        Me.GroupBox1.Controls.Add(Me.CommSettingsGrid)
        Me.GroupBox1.Location = New System.Drawing.Point(-4, -19)
        Me.GroupBox1.Name = Localization.ColumnNames.GetString(7752)
        Me.GroupBox1.Size = New System.Drawing.Size(599, 349)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = Localization.ColumnNames.GetString(11804)
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(114, 219)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = Localization.ColumnNames.GetString(11874)
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(472, 83)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.Text = resources.GetString(Localization.ColumnNames.GetString(11894))
        '
        'ReloadButton
        '
        Me.ReloadButton.Location = New System.Drawing.Point(15, 217)
        Me.ReloadButton.Name = Localization.ColumnNames.GetString(11924)
        Me.ReloadButton.Size = New System.Drawing.Size(83, 23)
        Me.ReloadButton.TabIndex = 4
        Me.ReloadButton.Text = Localization.ColumnNames.GetString(11946)
        Me.ReloadButton.UseVisualStyleBackColor = True
        '
        'CommSettingsGrid
        '
        Me.CommSettingsGrid.AllowUserToAddRows = False
        Me.CommSettingsGrid.AllowUserToDeleteRows = False
        Me.CommSettingsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CommSettingsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PortNameColumn, Me.BaudRateColumn, Me.ParityColumn, Me.DataBitsColumn, Me.StopBitsColumn, Me.DescriptionColumn})
        Me.CommSettingsGrid.Location = New System.Drawing.Point(15, 34)
        Me.CommSettingsGrid.MultiSelect = False
        Me.CommSettingsGrid.Name = Localization.ColumnNames.GetString(11980)
        Me.CommSettingsGrid.RowHeadersVisible = False
        Me.CommSettingsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.CommSettingsGrid.Size = New System.Drawing.Size(561, 177)
        Me.CommSettingsGrid.TabIndex = 3
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(595, 319)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = Localization.ColumnNames.GetString(12034)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.UdpGrid)
        Me.GroupBox3.Location = New System.Drawing.Point(19, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(550, 294)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = Localization.ColumnNames.GetString(12100)
        '
        'UdpGrid
        '
        Me.UdpGrid.AllowUserToAddRows = False
        Me.UdpGrid.AllowUserToDeleteRows = False
        Me.UdpGrid.AllowUserToResizeRows = False
        Me.UdpGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UdpGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TagColumn, Me.IpAddressColumn, Me.LocalPortColumn, Me.RemotePortColumn, Me.TtlColumn})
        Me.UdpGrid.DataSource = Me.SettingsSource
        Me.UdpGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UdpGrid.Location = New System.Drawing.Point(3, 17)
        Me.UdpGrid.Name = Localization.ColumnNames.GetString(12138)
        Me.UdpGrid.Size = New System.Drawing.Size(544, 274)
        Me.UdpGrid.TabIndex = 0
        '
        'TagColumn
        '
        Me.TagColumn.DataPropertyName = Me.SettingsDataSet.dtUDPsettings.TagColumn.ColumnName
        Me.TagColumn.FillWeight = 50.0!
        Me.TagColumn.HeaderText = Localization.ColumnNames.GetString(12154)
        Me.TagColumn.Name = Localization.ColumnNames.GetString(12164)
        Me.TagColumn.ReadOnly = True
        Me.TagColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TagColumn.Width = 60
        '
        'IpAddressColumn
        '
        Me.IpAddressColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.IpAddressColumn.DataPropertyName = Me.SettingsDataSet.dtUDPsettings.tbIPaddressColumn.ColumnName
        Me.IpAddressColumn.FillWeight = 50.0!
        Me.IpAddressColumn.HeaderText = Localization.ColumnNames.GetString(12250)
        Me.IpAddressColumn.MinimumWidth = 50
        Me.IpAddressColumn.Name = Localization.ColumnNames.GetString(12288)
        Me.IpAddressColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'LocalPortColumn
        '
        Me.LocalPortColumn.DataPropertyName = Me.SettingsDataSet.dtUDPsettings.tbLocalPortColumn.ColumnName
        Me.LocalPortColumn.FillWeight = 50.0!
        Me.LocalPortColumn.HeaderText = Localization.ColumnNames.GetString(12390)
        Me.LocalPortColumn.Name = Localization.ColumnNames.GetString(12414)
        Me.LocalPortColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LocalPortColumn.Width = 90
        '
        'RemotePortColumn
        '
        Me.RemotePortColumn.DataPropertyName = Me.SettingsDataSet.dtUDPsettings.tbRemotePortColumn.ColumnName
        Me.RemotePortColumn.FillWeight = 50.0!
        Me.RemotePortColumn.HeaderText = Localization.ColumnNames.GetString(12518)
        Me.RemotePortColumn.Name = Localization.ColumnNames.GetString(12544)
        Me.RemotePortColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RemotePortColumn.Width = 90
        '
        'TtlColumn
        '
        Me.TtlColumn.DataPropertyName = Me.SettingsDataSet.dtUDPsettings.tbTTLColumn.ColumnName
        Me.TtlColumn.HeaderText = Localization.ColumnNames.GetString(12636)
        Me.TtlColumn.Name = Localization.ColumnNames.GetString(12622)
        Me.TtlColumn.ToolTipText = Localization.ColumnNames.GetString(12660)
        Me.TtlColumn.Width = 80
        '
        'SettingsSource
        '
        Me.SettingsSource.DataMember = Localization.ColumnNames.GetString(12776)
        Me.SettingsSource.DataSource = Me.SettingsDataSet
        '
        'SettingsDataSet
        '
        Me.SettingsDataSet.DataSetName = Localization.ColumnNames.GetString(12806)
        Me.SettingsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PortSource
        '
        Me.PortSource.DataMember = Localization.ColumnNames.GetString(12830)
        Me.PortSource.DataSource = Me.SettingsDataSet
        '
        'UdpDataSet
        '
        Me.UdpDataSet.DataSetName = Localization.ColumnNames.GetString(12806)
        Me.UdpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UdpSource
        '
        Me.UdpSource.DataMember = Localization.ColumnNames.GetString(12776)
        Me.UdpSource.DataSource = Me.UdpDataSet
        '
        'CommSource
        '
        Me.CommSource.DataMember = Localization.ColumnNames.GetString(12776)
        Me.CommSource.DataSource = Me.SettingsDataSet
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(23, 373)
        Me.StatusLabel.Name = Localization.ColumnNames.GetString(6758)
        Me.StatusLabel.Size = New System.Drawing.Size(427, 15)
        Me.StatusLabel.TabIndex = 9
        Me.StatusLabel.Text = Localization.ColumnNames.GetString(12868)
        '
        'InfoLabel
        '
        Me.InfoLabel.AutoSize = True
        Me.InfoLabel.Location = New System.Drawing.Point(26, 392)
        Me.InfoLabel.Name = Localization.ColumnNames.GetString(6720)
        Me.InfoLabel.Size = New System.Drawing.Size(306, 15)
        Me.InfoLabel.TabIndex = 10
        Me.InfoLabel.Text = Localization.ColumnNames.GetString(13018)
        '
        'PortNameColumn
        '
        Me.PortNameColumn.DataPropertyName = Localization.ColumnNames.GetString(13130)
        Me.PortNameColumn.HeaderText = Localization.ColumnNames.GetString(13130)
        Me.PortNameColumn.Name = Localization.ColumnNames.GetString(13130)
        Me.PortNameColumn.ReadOnly = True
        Me.PortNameColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PortNameColumn.Width = 70
        '
        'BaudRateColumn
        '
        Me.BaudRateColumn.DataPropertyName = Localization.ColumnNames.GetString(13150)
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        Me.BaudRateColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.BaudRateColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.BaudRateColumn.HeaderText = Localization.ColumnNames.GetString(13150)
        Me.BaudRateColumn.Items.AddRange(New Object() {Localization.ColumnNames.GetString(13170), Localization.ColumnNames.GetString(13180), Localization.ColumnNames.GetString(13190), Localization.ColumnNames.GetString(13202), Localization.ColumnNames.GetString(13214), Localization.ColumnNames.GetString(13226), Localization.ColumnNames.GetString(13238), Localization.ColumnNames.GetString(13252), Localization.ColumnNames.GetString(13266), Localization.ColumnNames.GetString(13280), Localization.ColumnNames.GetString(13294), Localization.ColumnNames.GetString(13308), Localization.ColumnNames.GetString(13322), Localization.ColumnNames.GetString(13338), Localization.ColumnNames.GetString(13354), Localization.ColumnNames.GetString(13370)})
        Me.BaudRateColumn.Name = Localization.ColumnNames.GetString(13150)
        Me.BaudRateColumn.Width = 70
        '
        'ParityColumn
        '
        Me.ParityColumn.DataPropertyName = Localization.ColumnNames.GetString(13386)
        Me.ParityColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.ParityColumn.HeaderText = Localization.ColumnNames.GetString(13386)
        Me.ParityColumn.Items.AddRange(New Object() {Localization.ColumnNames.GetString(8216), Localization.ColumnNames.GetString(13406), Localization.ColumnNames.GetString(13412), Localization.ColumnNames.GetString(13418)})
        Me.ParityColumn.Name = Localization.ColumnNames.GetString(13386)
        Me.ParityColumn.Width = 60
        '
        'DataBitsColumn
        '
        Me.DataBitsColumn.DataPropertyName = Localization.ColumnNames.GetString(13424)
        Me.DataBitsColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataBitsColumn.HeaderText = Localization.ColumnNames.GetString(13424)
        Me.DataBitsColumn.Items.AddRange(New Object() {Localization.ColumnNames.GetString(13440), Localization.ColumnNames.GetString(13452), Localization.ColumnNames.GetString(13462), Localization.ColumnNames.GetString(13474), Localization.ColumnNames.GetString(13486)})
        Me.DataBitsColumn.Name = Localization.ColumnNames.GetString(13424)
        Me.DataBitsColumn.Width = 60
        '
        'StopBitsColumn
        '
        Me.StopBitsColumn.DataPropertyName = Localization.ColumnNames.GetString(13500)
        Me.StopBitsColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.StopBitsColumn.HeaderText = Localization.ColumnNames.GetString(13500)
        Me.StopBitsColumn.Items.AddRange(New Object() {Localization.ColumnNames.GetString(13520), Localization.ColumnNames.GetString(13530), Localization.ColumnNames.GetString(13558)})
        Me.StopBitsColumn.Name = Localization.ColumnNames.GetString(13500)
        Me.StopBitsColumn.Width = 60
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DescriptionColumn.DataPropertyName = Localization.ColumnNames.GetString(13568)
        Me.DescriptionColumn.HeaderText = Localization.ColumnNames.GetString(13568)
        Me.DescriptionColumn.Name = Localization.ColumnNames.GetString(13568)
        Me.DescriptionColumn.ReadOnly = True
        Me.DescriptionColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'frmBaseCommOutputSettings
        '
        Me.AllowDrop = True
        Me.Controls.Add(Me.InfoLabel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.OkButton)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmBaseCommOutputSettings"
        Me.ClientSize = New System.Drawing.Size(650, 432)
        Me.Tag = "BASESETTINGS"
        Me.TabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CommSettingsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.UdpGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PortSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UdpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UdpSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents HandShakingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents ReloadButton As System.Windows.Forms.Button
    Friend WithEvents CommSettingsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents UdpGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TagColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IpAddressColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocalPortColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RemotePortColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TtlColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SettingsSource As System.Windows.Forms.BindingSource
    Friend WithEvents SettingsDataSet As dsSettings
    Friend WithEvents PortSource As System.Windows.Forms.BindingSource
    Friend WithEvents UdpDataSet As dsSettings
    Friend WithEvents UdpSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents PortNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BaudRateColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ParityColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataBitsColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents StopBitsColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
