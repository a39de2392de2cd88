Partial Class dsInstruments
    Partial Public Class dtWeatherDataTable

    End Class
End Class
