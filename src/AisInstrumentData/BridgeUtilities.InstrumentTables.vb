' Reads the instrument data set, with its embedded schema, from a file in the application data
' directory and adds each row's id, as a string, to RecordQueue. It goes through nine instrument
' tables in a fixed order. It also writes the settings data set, with its schema, to a second file
' in the same directory. Both file names come from the string table.
Imports AISTargetsCreator
Imports ResourceStrings

Namespace Global.AisInstrumentData
    Partial Module BridgeUtilities

        Public Sub LoadInstrumentTables()
            ' Any exception from the read or from a loop is caught and ignored. Ids queued before
            ' the failure stay in the queue, and the remaining tables are skipped.
            Try
                ReadDataSetXml(InstrumentsDataSet, ConcatStrings(GetFullName(AppDataDirectory), StringTable.GetString(27452)), XmlReadMode.ReadSchema)
                ' Ids are appended in table order, GPS first and custom last, and in row order
                ' within each table; an empty table adds nothing.
                For Each drGPS As dsInstruments.GpsRow In GetTableRows(GpsTable)
                    AddToList(RecordQueue, ToStringValue(GetGpsRowId(drGPS)))
                Next
                For Each drHeading As dsInstruments.dtHeadingRow In GetTableRows(HeadingTable)
                    AddToList(RecordQueue, ToStringValue(GetHeadingRowId(drHeading)))
                Next
                For Each drRadar As dsInstruments.dtRadarRow In GetTableRows(RadarTable)
                    AddToList(RecordQueue, ToStringValue(GetRadarRowId(drRadar)))
                Next
                For Each drSounder As dsInstruments.dtSounderRow In GetTableRows(SounderTable)
                    AddToList(RecordQueue, ToStringValue(GetSounderRowId(drSounder)))
                Next
                For Each drVelocity As dsInstruments.dtVelocityRow In GetTableRows(VelocityTable)
                    AddToList(RecordQueue, ToStringValue(GetVelocityRowId(drVelocity)))
                Next
                For Each drWeather As dsInstruments.dtWeatherRow In GetTableRows(WeatherTable)
                    AddToList(RecordQueue, ToStringValue(GetWeatherRowId(drWeather)))
                Next
                For Each drTarget As dsInstruments.dtTargetRow In GetTableRows(InstrumentTargetTable)
                    AddToList(RecordQueue, ToStringValue(GetTargetRowId(drTarget)))
                Next
                For Each drOSD As dsInstruments.dtOSDRow In GetTableRows(OsdTable)
                    AddToList(RecordQueue, ToStringValue(GetOsdRowId(drOSD)))
                Next
                For Each drCustom As dsInstruments.dtCustomRow In GetTableRows(CustomTable)
                    AddToList(RecordQueue, ToStringValue(GetCustomRowId(drCustom)))
                Next
            Catch ex As Exception
            End Try
        End Sub

        Public Sub SaveInstrumentSchema()
            ' The path is cleared before the write. WriteSchema puts the schema into the file so
            ' it can later be read back with ReadSchema.
            DeleteFile(ConcatStrings(GetFullName(AppDataDirectory), StringTable.GetString(27524)))
            WriteDataSetXml(SettingsDataSet, ConcatStrings(GetFullName(AppDataDirectory), StringTable.GetString(27524)), XmlWriteMode.WriteSchema)
        End Sub

    End Module
End Namespace
