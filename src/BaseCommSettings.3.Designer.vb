Partial Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

End Class
