Partial Class dsTargets
    Partial Public Class dtTargetRow

    End Class

    Partial Public Class dtRouteRow


    End Class

    Partial Public Class dtScenarioRow

    End Class
End Class
