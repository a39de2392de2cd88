Partial Class dsSettings
    Partial Public Class dtGenericCommSettingsDataTable
    End Class

    Partial Public Class dtUDPaddressTableDataTable

    End Class
End Class
