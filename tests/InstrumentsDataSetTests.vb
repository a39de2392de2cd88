Imports AISTargetsCreator

Public Class InstrumentsDataSetTests
    <Fact>
    Public Sub TypedTablesPresentAfterConstructionAndClone()
        Dim ds As New dsInstruments()
        For Each d As dsInstruments In {ds, CType(ds.Clone(), dsInstruments)}
            Dim tables As System.Data.DataTable() = {d.dtGPS, d.dtTarget, d.dtWeather, d.dtSounder, d.dtHeading, d.dtVelocity, d.dtRadar, d.dtCustom, d.dtOSD}
            Dim idColumns As System.Data.DataColumn() = {d.dtGPS.IDColumn, d.dtTarget.IDColumn, d.dtWeather.IDColumn, d.dtSounder.IDColumn, d.dtHeading.IDColumn, d.dtVelocity.IDColumn, d.dtRadar.IDColumn, d.dtCustom.IDColumn, d.dtOSD.IDColumn}
            Assert.Equal(9, d.Tables.Count)
            For i As Integer = 0 To tables.Length - 1
                Assert.Same(d.Tables(tables(i).TableName), tables(i))
                Assert.Same(tables(i), idColumns(i).Table)
            Next
            Assert.Equal(GetType(Integer), d.dtVelocity.cmbSelectedPortColumn.DataType)
            Assert.Equal(GetType(Byte), d.dtTarget.AtoNStatusColumn.DataType)
        Next
    End Sub

    <Fact>
    Public Sub GpsRowSurvivesXmlRoundTrip()
        Dim ds As New dsInstruments()
        Dim row As dsInstruments.GpsRow = ds.dtGPS.NewdtGPSRow()
        row.ID = "GPS1"
        row.DegreesInputBox1 = "5130.000N"
        row.GllEnabled = True
        row.RmcEnabled = False
        row.cmbStatus = 2
        ds.dtGPS.AdddtGPSRow(row)
        Dim path As String = System.IO.Path.GetTempFileName()
        Try
            ds.WriteXml(path, System.Data.XmlWriteMode.WriteSchema)
            Dim back As New dsInstruments()
            back.ReadXml(path)
            Assert.Equal(1, back.dtGPS.Count)
            Dim r As dsInstruments.GpsRow = back.dtGPS(0)
            Assert.Equal("GPS1", r.ID)
            Assert.Equal("5130.000N", r.DegreesInputBox1)
            Assert.True(r.GllEnabled)
            Assert.False(r.RmcEnabled)
            Assert.Equal(2, r.cmbStatus)
            Assert.True(r.IstbCourseNull())
            Assert.Null(r.tbCourse)
        Finally
            System.IO.File.Delete(path)
        End Try
    End Sub
End Class
