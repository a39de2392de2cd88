Imports System.Reflection
Imports AISTargetsCreator
Imports AisInstrumentData

' The scenario run from the main window (under xvfb).
Public Class ScenarioTests
    <Fact>
    Public Sub TheStartCreatesTheVesselsOfTheScenarioRows()
        Dim form = MainWindowTests.StartMainWindow()
        Try
            Dim scenario = CType(BridgeUtilities.ScenarioTable, dsTargets.dtScenarioDataTable)
            scenario.Clear()
            For Each imo As String In New String() {"9074729", "9321483"}
                Dim row = scenario.NewdtScenarioRow()
                row.ScenarioID = "1"
                row.IMO = imo
                row.NavStatus = "0"
                row.Speed = "12"
                scenario.Rows.Add(row)
            Next
            form.mnbtnButler.PerformClick()
            Dim vessels = CType(GetType(frmMain).GetField("Vessels", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), ArrayList)
            Assert.Equal(2, vessels.Count)
            Assert.All(vessels.Cast(Of Object)(), Sub(v) Assert.IsType(Of AIS_ClassA_Vessel)(v))
            Assert.False(form.mnbtnButler.Enabled)
            Assert.False(form.mnbtnWin.Enabled)
        Finally
            form.Dispose()
        End Try
    End Sub
End Class
