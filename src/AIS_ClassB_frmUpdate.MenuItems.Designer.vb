Partial Class AIS_ClassB_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument

    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem

End Class
