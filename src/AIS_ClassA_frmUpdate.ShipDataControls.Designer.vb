Partial Class AIS_ClassA_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents grpMessageData As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents grpMessage5 As System.Windows.Forms.GroupBox
    Friend WithEvents grpVoyageData As System.Windows.Forms.GroupBox
    Friend WithEvents grpShipData As System.Windows.Forms.GroupBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents lblMMSI As System.Windows.Forms.Label
    Friend WithEvents tbMMSI As System.Windows.Forms.TextBox
    Friend WithEvents cmbTypeOfShip As System.Windows.Forms.ComboBox
    Friend WithEvents lblIMOnumber As System.Windows.Forms.Label
    Friend WithEvents tbIMOnumber As System.Windows.Forms.TextBox
    Friend WithEvents lblCallSign As System.Windows.Forms.Label
    Friend WithEvents tbCallSign As System.Windows.Forms.TextBox
    Friend WithEvents lblTypeOfCargo As System.Windows.Forms.Label
    Friend WithEvents lblTypeOfShip As System.Windows.Forms.Label
    Friend WithEvents cmbTypeOfCargo As System.Windows.Forms.ComboBox
    Friend WithEvents dtpETA As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDestination As System.Windows.Forms.Label
    Friend WithEvents tbDestination As System.Windows.Forms.TextBox
    Friend WithEvents lblETA As System.Windows.Forms.Label
    Friend WithEvents lblDraught As System.Windows.Forms.Label
    Friend WithEvents tbDraught As System.Windows.Forms.TextBox
    Friend WithEvents lblPositionDevice As System.Windows.Forms.Label
    Friend WithEvents cmbPositionDevice As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPositionAccuracy As System.Windows.Forms.ComboBox
    Friend WithEvents lblPositionAccuracy As System.Windows.Forms.Label
    Friend WithEvents lblDimA As System.Windows.Forms.Label
    Friend WithEvents tbDimC As System.Windows.Forms.TextBox
    Friend WithEvents tbDimA As System.Windows.Forms.TextBox
    Friend WithEvents tbDimD As System.Windows.Forms.TextBox
    Friend WithEvents tbDimB As System.Windows.Forms.TextBox
    Friend WithEvents lblDimD As System.Windows.Forms.Label
    Friend WithEvents lblDimC As System.Windows.Forms.Label
    Friend WithEvents lblDimB As System.Windows.Forms.Label
    Friend WithEvents pnlDimensions As System.Windows.Forms.Panel
    Friend WithEvents chkRAIM As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem

End Class
