Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents trbVelocityControl As System.Windows.Forms.TrackBar
    Friend WithEvents grpCourseControl As System.Windows.Forms.GroupBox
    Friend WithEvents trbCourseControl As System.Windows.Forms.TrackBar
    Friend WithEvents grpAltitudeControl As System.Windows.Forms.GroupBox
    Friend WithEvents tbrAltitudeControl As System.Windows.Forms.TrackBar
    Friend WithEvents ToolStripStatusLabelWPLPath As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents contextTraceMenuItemClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SandDockManager1 As TD.SandDock.SandDockManager
    Friend WithEvents ContextMenuTreeview As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents trvMenuItemOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents trvMenuItemDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents grpRudderControl As System.Windows.Forms.GroupBox
    Friend WithEvents udRudderControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents trbRudder As System.Windows.Forms.TrackBar
    Friend WithEvents rbRudderCenter As System.Windows.Forms.RadioButton
End Class
