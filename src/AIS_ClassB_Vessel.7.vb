Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

End Class
