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
End Class
