Partial Class AIS_ClassA_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents chkTTM As System.Windows.Forms.CheckBox
    Friend WithEvents chkTLL As System.Windows.Forms.CheckBox
    Friend WithEvents chkOwnShip As System.Windows.Forms.CheckBox
End Class
