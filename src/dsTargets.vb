Partial Class dsTargets
    Partial Class dtTargetDataTable

    End Class

End Class
