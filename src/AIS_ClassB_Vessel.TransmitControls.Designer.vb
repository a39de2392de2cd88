Partial Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents tbIntervalMessage19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkChecksum As System.Windows.Forms.CheckBox
    Friend WithEvents chkBandFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkDscFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisplayFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkUnitFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg22Flag As System.Windows.Forms.CheckBox
    Friend WithEvents chkDTE As System.Windows.Forms.CheckBox
    Friend WithEvents chkAssignedModeFlag As System.Windows.Forms.CheckBox
    Friend WithEvents tbIntervalMessage18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbIntervalMessage24 As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbIntervalMessage14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbSafetyMessage As System.Windows.Forms.TextBox
    Friend WithEvents lblCallSign As System.Windows.Forms.Label
    Friend WithEvents tbCallSign As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbVendorId As System.Windows.Forms.TextBox
    Friend WithEvents cmbGPS As System.Windows.Forms.ComboBox
    Friend WithEvents chkLinkGPS As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblRadarPort As System.Windows.Forms.Label
End Class
