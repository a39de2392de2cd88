Partial Class AIS_ClassB_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument

End Class
