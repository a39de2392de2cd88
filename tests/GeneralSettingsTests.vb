Imports AISTargetsCreator
Imports AisInstrumentData

' The general settings document in the main window (under xvfb).
Public Class GeneralSettingsTests
    <Fact>
    Public Sub AnEditGoesIntoTheRowAndTheSavedSettings()
        Dim form = MainWindowTests.StartMainWindow()
        Try
            form.GeneralSettingsToolStripMenuItem.PerformClick()
            Dim doc = form.SandDockManager1.ActiveTabbedDocument
            Assert.IsType(Of BaseGeneralSettings)(doc)
            doc.Controls.Find("tbMagVar", True)(0).Text = "2.5"
            CType(doc.Controls.Find("rbMagVarEast", True)(0), RadioButton).Checked = True
            BridgeUtilities.SaveInstrumentSchema()

            Dim saved As New dsSettings()
            saved.ReadXml(BridgeUtilities.AppDataDirectory.FullName & ResourceStrings.StringTable.GetString(27524), XmlReadMode.ReadSchema)
            Assert.Equal("2.5", saved.dtGeneralSettings(0).tbMagVar)
            Assert.Equal(CStr(True), saved.dtGeneralSettings(0).rbMagVarEast)
            Assert.Equal(CStr(False), saved.dtGeneralSettings(0).rbMagVarWest)
        Finally
            form.Dispose()
        End Try
    End Sub
End Class
