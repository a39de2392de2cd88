Partial Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

End Class
