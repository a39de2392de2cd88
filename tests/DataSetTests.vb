Imports AISTargetsCreator

Public Class DataSetTests
    Private Shared Function RoundTrip(Of T As {DataSet, New})(ByVal ds As T) As T
        Dim path As String = IO.Path.GetTempFileName()
        Try
            ds.WriteXml(path, XmlWriteMode.WriteSchema)
            Dim back As New T()
            back.ReadXml(path, XmlReadMode.ReadSchema)
            Return back
        Finally
            IO.File.Delete(path)
        End Try
    End Function

    <Fact>
    Public Sub SettingsSurviveXmlRoundTrip()
        Dim ds As New dsSettings()
        ds.dtCommSettings.AdddtCommSettingsRow("COM3", "4800", "8", "0", "1", "Open")
        Dim general = ds.dtGeneralSettings.NewdtGeneralSettingsRow()
        general.tbMagVar = "2.5"
        general.udCCMaxVelocity = "30"
        ds.dtGeneralSettings.AdddtGeneralSettingsRow(general)
        ds.dtUDPsettings.AdddtUDPsettingsRow("AIS", "127.0.0.1", "10110", "10111", "1")
        ds.dtStateSettings.AdddtStateSettingsRow("GPS;AIS")
        ds.dtGenericCommSettings.AdddtGenericCommSettingsRow("True", "2")

        Dim back = RoundTrip(ds)

        Assert.Equal("COM3", back.dtCommSettings(0).PortName)
        Assert.Equal("4800", back.dtCommSettings(0).BaudRate)
        Dim g = back.dtGeneralSettings(0)
        Assert.Equal("2.5", g.tbMagVar)
        Assert.False(g.IsudCCMaxVelocityNull())
        Assert.True(g.IsrbSaveAlwaysNull())
        ' An unset rbSaveAlways reads as the YES string of My.Resources.
        Assert.Equal("Yes", g.rbSaveAlways)
        Assert.Equal("127.0.0.1", back.dtUDPsettings(0).tbIPaddress)
        Assert.Equal("1", back.dtUDPsettings(0).tbTTL)
        Assert.Equal("GPS;AIS", back.dtStateSettings(0).strAppsToRestore)
        Assert.Equal("2", back.dtGenericCommSettings(0).CurrentPortIndex)
        Assert.Equal(0, back.dtUDPaddressTable.Count)
    End Sub

    <Fact>
    Public Sub TargetWithRouteSurvivesXmlRoundTrip()
        Dim ds As New dsTargets()
        Dim target = ds.dtTarget.NewdtTargetRow()
        target.ID = "1"
        target.tbMMSI = "244123456"
        target.cmbTypeOfShip = 70
        target.chkRAIM = True
        target.AtoNStatus = 3
        ds.dtTarget.AdddtTargetRow(target)
        ds.dtRoute.AdddtRouteRow("R1", "1", "52.1", "4.2")
        ds.dtRoute.AdddtRouteRow("R1", "2", "52.2", "4.3")

        Dim back = RoundTrip(ds)

        Dim t = back.dtTarget(0)
        Assert.Equal("244123456", t.tbMMSI)
        Assert.Equal(70, t.cmbTypeOfShip)
        Assert.Equal(0, t.cmbPositionDevice)
        Assert.True(t.chkRAIM)
        Assert.Equal(CByte(3), t.AtoNStatus)
        Assert.True(t.IschkLinkGPSNull())
        Assert.Null(t.chkLinkGPS)
        ' An unset Boolean column throws with its message from My.Resources.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() t.chkMsg11Xmit)
        Assert.Contains("chkMsg11Xmit", ex.Message)
        Assert.Equal({"52.1", "52.2"}, back.dtRoute.Select(Function(r) r.Latitude).ToArray())
        Assert.Equal("4.3", back.dtRoute(1).Longitude)
    End Sub
End Class
