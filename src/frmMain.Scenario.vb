Imports TD.SandDock

' frmMain's scenario start, which creates AIS_ClassA_Vessel and AIS_ClassB_Vessel documents.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub ImportScenarioVessels(ByVal e As Object, ByVal o As System.EventArgs)
        Dim sensor As DockControl
        Dim strFilter As String
        Dim dtScenario() As dsTargets.dtScenarioRow
        Dim dtScenarioData As dsTargets.dtScenarioRow
        Dim strObjectType As String
        Dim objClassA_Vessel As AIS_ClassA_Vessel
        Dim objClassB_Vessel As AIS_ClassB_Vessel
        Dim strSensorType As String
        Dim objSensor As Object

        ' Disables the menu items while importing; only ExportVessels enables them again, after it
        ' finishes.
        Me.SetDockControlsEnabled(False)

        strFilter = "ScenarioId = " & Me._dataFilePath2 & ""
        dtScenario = CType(AisInstrumentData.BridgeUtilities.ScenarioTable.Select(strFilter), dsTargets.dtScenarioRow())

        ' If the filter matches no rows, no vessels are added.
        For Each dtScenarioData In dtScenario
            strObjectType = dtScenarioData.AisObjectType

            Select Case strObjectType
                Case ""
                    objClassA_Vessel = New AIS_ClassA_Vessel(dtScenarioData.IMO, dtScenarioData.NavStatus, dtScenarioData.Speed)
                    Me.Vessels.Add(objClassA_Vessel)
                Case ""
                    objClassB_Vessel = New AIS_ClassB_Vessel(dtScenarioData.IMO, dtScenarioData.NavStatus, dtScenarioData.Speed)
                    Me.Vessels.Add(objClassB_Vessel)
                Case "", "", ""
            End Select
        Next

        For Each sensor In Me.SandDockManager1.GetDockControls()
            If sensor.DockSituation = DockSituation.Document Then
                ' Mid takes at most the first three characters of the tab text, so shorter titles
                ' are matched as they stand.
                Select Case Mid(sensor.TabText, 1, 3)
                    Case ""
                End Select
            End If
        Next

        ' A failure stops the scan here; sensors added before it stay in the list.
        Try
            For Each sensor In Me.SandDockManager1.GetDockControls()
                If sensor.DockSituation = DockSituation.Document Then
                    strSensorType = Mid(sensor.TabText, 1, 3)
                    Select Case strSensorType
                        Case "", "", "", "", "", "", ""
                            objSensor = sensor
                            CallByName(objSensor, "", CallType.Method, Nothing, Nothing)
                            ' Sensor panels go into the same list as vessels, so processing and
                            ' export handle both alike.
                            Me.Vessels.Add(objSensor)
                    End Select
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Ticks the running scenario's vessels.</summary>
    Private WithEvents _scenarioTimer As New Timer() With {.Interval = 1000}

    ''' <summary>
    ''' The scenario start (the menu items ImportScenarioVessels disables while it runs): the scenario of
    ''' the first dtScenario row (its ScenarioID) gets a new vessel list, is imported, and its vessels
    ''' are ticked until ExportVessels stops it. With no scenario row there is nothing to start.
    ''' </summary>
    Private Sub StartScenario(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbtnButler.Click, mnbtnWin.Click
        For Each scenarioRow As dsTargets.dtScenarioRow In AisInstrumentData.BridgeUtilities.ScenarioTable.Rows
            _dataFilePath2 = scenarioRow.ScenarioID
            Vessels = New ArrayList()
            ImportScenarioVessels(sender, e)
            ' Disposed with the window's components.
            _components.Add(_scenarioTimer)
            _scenarioTimer.Start()
            Exit For
        Next
    End Sub

    ''' <summary>One tick at a time: a tick that fails leaves the timer stopped.</summary>
    Private Sub OnScenarioTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _scenarioTimer.Tick
        _scenarioTimer.Stop()
        ProcessVessels(sender, e)
        _scenarioTimer.Start()
    End Sub

End Class
