Partial Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' The parameters match System.EventHandler, so AddHandler can attach this to standard control
    ''' events such as CheckedChanged.
    ''' </summary>
    Private Sub HandleVesselEvent(sender As Object, e As EventArgs)
    End Sub

End Class
