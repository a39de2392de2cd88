Imports AISTargetsCreator
Imports AisInstrumentData

' The Class B vessel document and its update dialog, opened as the targets manager opens them
' (late-bound LoadFromXML, LoadVesselFromFile, EditVessel, RegisterXmlEvents) in the started
' main window (the default instance, as the program starts it), under xvfb.
Public Class ClassBVesselTests
    Private Shared ReadOnly ClassB As String = Localization.ColumnNames.GetString(10718)

    Private Shared Function StartMainWindow() As frmMain
        CType(BridgeUtilities.TargetsTable, DataTable).Rows.Clear()
        Return MainWindowTests.StartMainWindow()
    End Function

    ''' <summary>What BaseSelectTargets does to add ("" key) or edit a target.</summary>
    Private Shared Function OpenVessel(ByVal key As String) As AIS_ClassB_Vessel
        Dim vessel As Object = New AIS_ClassB_Vessel(key, "?", "?")
        vessel.LoadFromXML = Application.StartupPath
        vessel.LoadVesselFromFile = If(key = "", "0", key)
        vessel.EditVessel = vessel.LoadVesselFromFile
        vessel.RegisterXmlEvents()
        Application.DoEvents()
        Return CType(vessel, AIS_ClassB_Vessel)
    End Function

    ''' <summary>A Class B row as the targets file holds one: every column set.</summary>
    Private Shared Function AddTarget(ByVal imo As String, ByVal name As String) As dsTargets.dtTargetRow
        Dim table = CType(BridgeUtilities.TargetsTable, dsTargets.dtTargetDataTable)
        Dim row = table.NewdtTargetRow()
        For Each c As DataColumn In table.Columns
            If c.DataType Is GetType(String) Then row(c) = "1"
            If c.DataType Is GetType(Boolean) Then row(c) = False
            If c.DataType Is GetType(Integer) Then row(c) = 0
        Next
        row.Type = ClassB
        row.ID = imo
        row.tbIMO_No = imo
        row.tbMMSI = imo
        row.tbName = name
        table.AdddtTargetRow(row)
        table.AcceptChanges()
        Return row
    End Function

    <Fact>
    Public Sub SavingANewTargetAddsAClassBRowWithTheDocumentsData()
        Dim form = StartMainWindow()
        Try
            Dim table = CType(BridgeUtilities.TargetsTable, dsTargets.dtTargetDataTable)
            Dim before As Integer = table.Count
            Dim doc = OpenVessel("")
            Assert.Equal(TD.SandDock.DockSituation.Document, doc.DockSituation)
            doc.tbName.Text = "NEW B"
            doc.chkDSC.Checked = True
            doc.tbCOG.Text = "45.5"
            doc.tbSOG.Text = "6.3"
            doc.tbHDG.Text = "44"
            doc.btnSave.PerformClick()

            Assert.Equal(before + 1, table.Count)
            Dim row = table(table.Count - 1)
            Assert.Equal(ClassB, row.Type)
            Assert.Equal(doc.tbMMSI.Text, row.tbMMSI)
            Assert.Equal("NEW B", row.tbName)
            Assert.True(row.chkClassB_DSC)
            Assert.False(row.chkClassB_Band)
            Assert.Equal("45.5", row.tbCOG)
            Assert.Equal("6.3", row.tbSOG)
            Assert.Equal("44", row.tbHDG)
            Assert.Equal(doc.DegreesInputBox1.Text, row.Latitude)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SavingAnEditedTargetChangesThatRowAndNoOther()
        Dim form = StartMainWindow()
        Try
            Dim edited = AddTarget("211000001", "ALPHA")
            Dim other = AddTarget("211000002", "BRAVO")
            Dim doc = OpenVessel("211000001")
            Assert.Equal("ALPHA", doc.tbName.Text)
            doc.tbName.Text = "ALPHA TWO"
            doc.tbCOG.Text = "123"
            doc.tbSOG.Text = "9"
            doc.btnSave.PerformClick()

            Assert.Equal("ALPHA TWO", edited.tbName)
            Assert.Equal("123", edited.tbCOG)
            Assert.Equal("9", edited.tbSOG)
            Assert.Equal(doc.DegreesInputBox1.Text, edited.Latitude)
            Assert.Equal(DataRowState.Unchanged, other.RowState)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TheUpdateDialogsSaveAndLoadAgree()
        Dim form = StartMainWindow()
        Try
            Dim row = AddTarget("211000003", "CHARLIE")
            OpenVessel("211000003")
            Dim dialog = form.SandDockManager1.GetDockControls().OfType(Of AIS_ClassB_frmUpdate)().Last()
            dialog.Activate()
            Application.DoEvents()
            Assert.Equal("CHARLIE", dialog.tbName.Text)
            dialog.tbName.Text = "DELTA"
            dialog.tbMmsi.Text = "211999999"
            dialog.TllCheck.Checked = True
            dialog.cmbTypeOfShip.SelectedIndex = 3
            dialog.btnSave.PerformClick()

            Assert.Equal("DELTA", row.tbName)
            Assert.Equal("211999999", row.tbMMSI)
            Assert.Equal(ClassB, row.Type)
            Assert.Equal(Mid(dialog.cmbTypeOfShip.Text, 1, 5), row.ShipType)
            Dim again As New AIS_ClassB_frmUpdate()
            again.TabText = "211000003"
            again.Manager = form.SandDockManager1
            again.Open()
            Application.DoEvents()
            Assert.Equal("DELTA", again.tbName.Text)
            Assert.Equal("211999999", again.tbMmsi.Text)
            Assert.True(again.TllCheck.Checked)
            Assert.Equal(3, again.cmbTypeOfShip.SelectedIndex)
        Finally
            form.Dispose()
        End Try
    End Sub
End Class
