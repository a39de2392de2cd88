' Builds the whole control tree of this tabbed document: an outer group box that holds the targets
' grid, two buttons under the grid, and two smaller group boxes to its right, one with a port
' combo box and a large create button, the other with four square action buttons. The grid does
' not hold its own rows. It reads them through TargetsBindingSource from the typed dataset
' DsTargets1, and each grid column maps by name to a column of its dtTarget table. Layout is
' suspended and ISupportInitialize.BeginInit is called on the grid, binding source and dataset
' before any property is set. The matching EndInit and ResumeLayout calls at the end let binding
' and layout run once, after everything is configured.
Partial Class BaseSelectTargets
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeControls()
        ' Owns the context menu, the binding source and the tooltip, which are all passed this
        ' container when they are built, so disposing the container disposes all three.
        Me._components = New System.ComponentModel.Container()
        ' Looks up each button image from the resource set tied to this class's type, using a
        ' "controlName.Image" key.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BaseSelectTargets))
        ' The two styles start empty and are filled in further down: the first gives the grid its
        ' alternating row colour, the second centres the Type column.
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnUnselectAll = New System.Windows.Forms.Button()
        Me.btnSelectAll = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblPortParameters = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCreateTargets = New System.Windows.Forms.Button()
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnAddClassB = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnAddClassA = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.dgvTargets = New System.Windows.Forms.DataGridView()
        Me.chkSelectColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.tbIMONoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipTypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mnuTargetsGrid = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TargetsBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        ' A fresh typed dataset owned by this control. The DataPropertyName of every grid column
        ' is later read from its dtTarget table.
        Me.DsTargets1 = New dsTargets()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me._components)
        ' From here to the SuspendLayout call below, each step is paired with a ResumeLayout or
        ' EndInit call at the end of the method. Between the two, property changes do not trigger
        ' repeated layout or data binding passes.
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgvTargets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuTargetsGrid.SuspendLayout()
        CType(Me.TargetsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTargets1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSize = True
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.btnUnselectAll)
        Me.GroupBox1.Controls.Add(Me.btnSelectAll)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.dgvTargets)
        Me.GroupBox1.Location = New System.Drawing.Point(39, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(792, 501)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        '
        'btnUnselectAll
        '
        Me.btnUnselectAll.Location = New System.Drawing.Point(131, 459)
        Me.btnUnselectAll.Name = "btnUnselectAll"
        Me.btnUnselectAll.Size = New System.Drawing.Size(110, 23)
        Me.btnUnselectAll.TabIndex = 33
        Me.btnUnselectAll.Text = ""
        Me.ToolTip1.SetToolTip(Me.btnUnselectAll, "")
        Me.btnUnselectAll.UseVisualStyleBackColor = True
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Location = New System.Drawing.Point(15, 459)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(110, 23)
        Me.btnSelectAll.TabIndex = 32
        Me.btnSelectAll.Text = ""
        Me.ToolTip1.SetToolTip(Me.btnSelectAll, "")
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblPortParameters)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.btnCreateTargets)
        Me.GroupBox2.Controls.Add(Me.cmbSelectedPort)
        ' Stacked under GroupBox3, which ends at y 19+190=209, with a 15-pixel gap.
        Me.GroupBox2.Location = New System.Drawing.Point(603, 224)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(176, 225)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        '
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = True
        Me.lblPortParameters.Location = New System.Drawing.Point(16, 72)
        Me.lblPortParameters.Name = "lblPortParameters"
        Me.lblPortParameters.Size = New System.Drawing.Size(0, 13)
        Me.lblPortParameters.TabIndex = 32
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = ""
        '
        'btnCreateTargets
        '
        Me.btnCreateTargets.Image = CType(resources.GetObject("btnCreateTargets.Image"), System.Drawing.Image)
        Me.btnCreateTargets.Location = New System.Drawing.Point(13, 119)
        Me.btnCreateTargets.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCreateTargets.Name = "btnCreateTargets"
        Me.btnCreateTargets.Size = New System.Drawing.Size(152, 85)
        Me.btnCreateTargets.TabIndex = 29
        Me.btnCreateTargets.Text = ""
        Me.btnCreateTargets.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnCreateTargets, "")
        Me.btnCreateTargets.UseVisualStyleBackColor = True
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.FormattingEnabled = True
        Me.cmbSelectedPort.Location = New System.Drawing.Point(13, 44)
        Me.cmbSelectedPort.Name = "cmbSelectedPort"
        Me.cmbSelectedPort.Size = New System.Drawing.Size(152, 21)
        Me.cmbSelectedPort.TabIndex = 30
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnAddClassB)
        Me.GroupBox3.Controls.Add(Me.btnEdit)
        Me.GroupBox3.Controls.Add(Me.btnAddClassA)
        Me.GroupBox3.Controls.Add(Me.btnDelete)
        Me.GroupBox3.Location = New System.Drawing.Point(603, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(176, 190)
        Me.GroupBox3.TabIndex = 28
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = ""
        '
        'btnAddClassB
        '
        Me.btnAddClassB.Image = CType(resources.GetObject("btnAddClassB.Image"), System.Drawing.Image)
        Me.btnAddClassB.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAddClassB.Location = New System.Drawing.Point(95, 107)
        Me.btnAddClassB.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAddClassB.Name = "btnAddClassB"
        Me.btnAddClassB.Size = New System.Drawing.Size(70, 70)
        Me.btnAddClassB.TabIndex = 27
        Me.btnAddClassB.Text = ""
        Me.btnAddClassB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnAddClassB, "")
        Me.btnAddClassB.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnEdit.Location = New System.Drawing.Point(13, 25)
        Me.btnEdit.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(70, 70)
        Me.btnEdit.TabIndex = 24
        Me.btnEdit.Text = ""
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnEdit, "")
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAddClassA
        '
        Me.btnAddClassA.Image = CType(resources.GetObject("btnAddClassA.Image"), System.Drawing.Image)
        Me.btnAddClassA.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAddClassA.Location = New System.Drawing.Point(13, 107)
        Me.btnAddClassA.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAddClassA.Name = "btnAddClassA"
        Me.btnAddClassA.Size = New System.Drawing.Size(70, 70)
        Me.btnAddClassA.TabIndex = 26
        Me.btnAddClassA.Text = ""
        Me.btnAddClassA.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnAddClassA, "")
        Me.btnAddClassA.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDelete.Location = New System.Drawing.Point(95, 25)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(70, 70)
        Me.btnDelete.TabIndex = 25
        Me.btnDelete.Text = ""
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnDelete, "")
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'dgvTargets
        '
        Me.dgvTargets.AllowUserToAddRows = False
        Me.dgvTargets.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.dgvTargets.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        ' With automatic generation off, only the five columns added below are shown. Without
        ' this, binding would add one column for every column of the data table.
        Me.dgvTargets.AutoGenerateColumns = False
        Me.dgvTargets.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        ' The order in this array is the left-to-right display order of the grid columns.
        Me.dgvTargets.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.chkSelectColumn, Me.tbIMONoColumn, Me.TypeColumn, Me.NameColumn, Me.ShipTypeColumn})
        Me.dgvTargets.ContextMenuStrip = Me.mnuTargetsGrid
        ' Rows come from the binding source, which in turn reads from DsTargets1. Currency and
        ' position are therefore tracked by TargetsBindingSource, not by the grid.
        Me.dgvTargets.DataSource = Me.TargetsBindingSource
        Me.dgvTargets.Location = New System.Drawing.Point(15, 19)
        ' Only one whole row can be current at a time. Picking several targets is done through the
        ' checkbox column instead.
        Me.dgvTargets.MultiSelect = False
        Me.dgvTargets.Name = "dgvTargets"
        Me.dgvTargets.RowHeadersVisible = False
        Me.dgvTargets.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTargets.Size = New System.Drawing.Size(578, 430)
        Me.dgvTargets.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.dgvTargets, "")
        '
        'chkSelectColumn
        '
        Me.chkSelectColumn.DataPropertyName = Me.DsTargets1.dtTarget.chkSelectColumn.ColumnName
        ' FillWeight only takes effect when the column's auto-size mode resolves to Fill. The grid
        ' keeps its default column sizing, so Width decides the size. The five widths add up to
        ' 50+102+58+171+177=558, which is less than the 578-pixel grid.
        Me.chkSelectColumn.FillWeight = 44.80287!
        Me.chkSelectColumn.HeaderText = ""
        Me.chkSelectColumn.Name = "chkSelectColumn"
        Me.chkSelectColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.chkSelectColumn.Width = 50
        '
        'tbIMONoColumn
        '
        Me.tbIMONoColumn.DataPropertyName = Me.DsTargets1.dtTarget.tbIMO_NoColumn.ColumnName
        Me.tbIMONoColumn.FillWeight = 91.26792!
        Me.tbIMONoColumn.HeaderText = ""
        Me.tbIMONoColumn.Name = "tbIMONoColumn"
        ' The data columns are all read-only, so the checkbox column is the only cell the user can
        ' edit.
        Me.tbIMONoColumn.ReadOnly = True
        Me.tbIMONoColumn.Width = 102
        '
        'TypeColumn
        '
        Me.TypeColumn.DataPropertyName = Me.DsTargets1.dtTarget.TypeColumn.ColumnName
        ' The cell style is assigned to the Type column only, so only that column's cells are
        ' centred.
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TypeColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.TypeColumn.FillWeight = 52.0948!
        Me.TypeColumn.HeaderText = ""
        Me.TypeColumn.Name = "TypeColumn"
        Me.TypeColumn.ReadOnly = True
        Me.TypeColumn.Width = 58
        '
        'NameColumn
        '
        Me.NameColumn.DataPropertyName = Me.DsTargets1.dtTarget.tbNameColumn.ColumnName
        Me.NameColumn.FillWeight = 153.4094!
        Me.NameColumn.HeaderText = ""
        Me.NameColumn.Name = "NameColumn"
        Me.NameColumn.ReadOnly = True
        Me.NameColumn.Width = 171
        '
        'ShipTypeColumn
        '
        Me.ShipTypeColumn.DataPropertyName = Me.DsTargets1.dtTarget.ShipTypeColumn.ColumnName
        Me.ShipTypeColumn.FillWeight = 158.425!
        Me.ShipTypeColumn.HeaderText = ""
        Me.ShipTypeColumn.Name = "ShipTypeColumn"
        Me.ShipTypeColumn.ReadOnly = True
        Me.ShipTypeColumn.Width = 177
        '
        'mnuTargetsGrid
        '
        Me.mnuTargetsGrid.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.mnuTargetsGrid.Name = "mnuTargetsGrid"
        Me.mnuTargetsGrid.Size = New System.Drawing.Size(144, 48)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.ToolStripMenuItem1.Text = ""
        Me.ToolStripMenuItem1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(143, 22)
        Me.ToolStripMenuItem2.Text = ""
        Me.ToolStripMenuItem2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TargetsBindingSource
        '
        Me.TargetsBindingSource.DataMember = ""
        Me.TargetsBindingSource.DataSource = Me.DsTargets1
        '
        'DsTargets1
        '
        Me.DsTargets1.DataSetName = "dsTargets"
        ' With IncludeSchema, the full schema is written along with the data whenever the dataset
        ' is serialized.
        Me.DsTargets1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'BaseSelectTargets
        '
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "BaseSelectTargets"
        Me.Size = New System.Drawing.Size(873, 702)
        Me.Text = "Target Point"
        ' Passing False resumes layout without forcing an immediate pass. GroupBox2 then gets an
        ' explicit PerformLayout because its auto-sized label may need re-measuring.
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        ' EndInit runs in the same order as the BeginInit calls: grid, then binding source, then
        ' dataset. After this, the grid attaches to its data source with all columns already
        ' configured.
        CType(Me.dgvTargets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuTargetsGrid.ResumeLayout(False)
        CType(Me.TargetsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTargets1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        ' A single layout pass over the whole document, now that every child is in place.
        Me.PerformLayout()

    End Sub
End Class
