' dsInstruments' table fields and the row change events' eventRow fields (no piece holds them).
Partial Public Class dsInstruments

    Private tabledtGPS As dtGPSDataTable
    Private tabledtTarget As dtTargetDataTable
    Private tabledtWeather As dtWeatherDataTable
    Private tabledtSounder As dtSounderDataTable
    Private tabledtHeading As dtHeadingDataTable
    Private tabledtVelocity As dtVelocityDataTable
    Private tabledtRadar As dtRadarDataTable
    Private tabledtCustom As dtCustomDataTable
    Private tabledtOSD As dtOSDDataTable

    Partial Public Class dtGPSRowChangeEvent
        Private eventRow As GpsRow
    End Class

    Partial Public Class dtTargetRowChangeEvent
        Private eventRow As dtTargetRow
    End Class

    Partial Public Class dtWeatherRowChangeEvent
        Private eventRow As dtWeatherRow
    End Class

    Partial Public Class dtSounderRowChangeEvent
        Private eventRow As dtSounderRow
    End Class

    Partial Public Class dtHeadingRowChangeEvent
        Private eventRow As dtHeadingRow
    End Class

    Partial Public Class dtVelocityRowChangeEvent
        Private eventRow As dtVelocityRow
    End Class

    Partial Public Class dtRadarRowChangeEvent
        Private eventRow As dtRadarRow
    End Class

    Partial Public Class dtCustomRowChangeEvent
        Private eventRow As dtCustomRow
    End Class

    Partial Public Class dtOSDRowChangeEvent
        Private eventRow As dtOSDRow
    End Class
End Class
