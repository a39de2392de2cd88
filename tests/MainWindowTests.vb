Imports AISTargetsCreator
Imports AisInstrumentData

' The main window as the program builds it (under xvfb): start, trace and log, window management, exit.
Public Class MainWindowTests
    ''' <summary>A main window started (Load and Shown) with nothing saved yet in a fresh folder.</summary>
    Friend Shared Function StartMainWindow() As frmMain
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "aistc-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        BridgeUtilities.AppDataDirectory = New IO.DirectoryInfo(folder)
        ' The program's main window is frmMain's default instance (the documents reach it as My.Forms.frmMain).
        Dim form As frmMain = Global.AISTargetsCreator.My.MyProject.Forms.frmMain
        form.Show()
        Application.DoEvents()
        ' The licence step leaves the registration dialog up on an unregistered machine.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If TypeOf f Is frmSplash Then f.Close()
        Next
        Return form
    End Function

    <Fact>
    Public Sub StartDocksTheTraceWindowAndLoadsTheSettings()
        Dim form = StartMainWindow()
        Try
            Assert.Equal(TD.SandDock.DockSituation.Docked, form.wndTraceIO.DockSituation)
            Assert.Same(form.wndTraceIO, form.rtbTrace.Parent)
            Assert.Equal(1, CType(BridgeUtilities.GeneralSettingsTable, DataTable).Rows.Count)
            Assert.Same(form, Application.OpenForms(ResourceStrings.StringTable.GetString(28142)))
            ' The targets manager opened at start on the default port choice, the first listed port.
            Assert.Equal(TD.SandDock.DockSituation.Document, form.dcSelectTargets.DockSituation)
            Assert.Equal(0, form.dcSelectTargets.cmbSelectedPort.SelectedIndex)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub WriteToTraceShowsTheLineAndLogsItWhenLoggingIsOn()
        Dim form = StartMainWindow()
        Dim logFile As String = IO.Path.Combine(BridgeUtilities.AppDataDirectory.FullName, "log.txt")
        Try
            Dim row = CType(CType(BridgeUtilities.GeneralSettingsTable, DataTable).Rows(0), dsSettings.dtGeneralSettingsRow)
            row.tbLogFilePath = logFile
            form.LogFileToolStripButton.Checked = True
            form.WriteToTrace("GPS::Send::Tick| $GPGLL,1" & vbCrLf, Color.Blue)
            Assert.Contains("$GPGLL,1", form.rtbTrace.Text)
            Assert.Contains("$GPGLL,1", IO.File.ReadAllText(logFile))
        Finally
            form.Dispose()
        End Try
    End Sub

    ''' <summary>A right click on the tab strip's first tab, through the strip's own mouse events.</summary>
    Private Shared Sub RightClickFirstTab(ByVal tabs As TabControl)
        Dim r As Rectangle = tabs.GetTabRect(0)
        Dim e As New MouseEventArgs(MouseButtons.Right, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        For Each name As String In New String() {"OnMouseDown", "OnMouseUp"}
            GetType(Control).GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(tabs, New Object() {e})
        Next
    End Sub

    <Fact>
    Public Sub AFloatedWindowDocksBackFromItsOwnTabsMenu()
        Dim form = StartMainWindow()
        Try
            For Each dc As TD.SandDock.DockControl In New TD.SandDock.DockControl() {form.dcSelectTargets, form.wndTraceIO}
                Dim home As TD.SandDock.DockSituation = dc.DockSituation
                dc.Activate()
                form.cmnuFloat.PerformClick()
                Assert.Equal(TD.SandDock.DockSituation.Floating, dc.DockSituation)
                ' Another window active: the right click is what makes the menu act on the floated one.
                form.wndTarget.Activate()
                RightClickFirstTab(CType(dc.Parent.Parent, TabControl))
                Assert.True(form.cmnuWindow.Visible)
                form.cmnuDock.PerformClick()
                form.cmnuWindow.Close()
                Assert.Equal(home, dc.DockSituation)
            Next
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AutoHideAfterFloatingTheOnlyDocumentLeavesTheProgramRunning()
        Dim form = StartMainWindow()
        Try
            form.dcSelectTargets.Activate()
            form.cmnuFloat.PerformClick()
            form.wndTraceIO.Activate()
            form.cmnuAutoHide.PerformClick()
            Assert.True(form.wndTraceIO.Collapsed)
            form.Refresh()
            For i As Integer = 1 To 20
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Next
            Assert.Contains(form, Application.OpenForms.Cast(Of Form)())
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ClosingWritesTheSettingsWithTheOpenDocuments()
        Dim form = StartMainWindow()
        For Each name As String In New String() {"Doc1", "Doc2"}
            Dim doc As New TD.SandDock.UserTabbedDocument()
            doc.Manager = form.SandDockManager1
            doc.TabText = name
            doc.Open()
        Next
        form.ExitToolStripMenuItem.PerformClick()
        Application.DoEvents()

        Dim saved As New dsSettings()
        saved.ReadXml(BridgeUtilities.AppDataDirectory.FullName & ResourceStrings.StringTable.GetString(27524), XmlReadMode.ReadSchema)
        ' The targets manager the start opens (its tab text) comes first.
        Assert.Equal(String.Join(ResourceStrings.StringTable.GetString(40478), ResourceStrings.StringTable.GetString(23446), "Doc1", "Doc2"), saved.dtStateSettings(0).strAppsToRestore)
        Assert.Equal(1, saved.dtGeneralSettings.Rows.Count)
    End Sub
    <Fact>
    Public Sub HelpContentsRunsTheHelpViewerOnTheHelpFile()
        Dim form = StartMainWindow()
        Dim folder As String = BridgeUtilities.AppDataDirectory.FullName
        Dim viewer As String = IO.Path.Combine(folder, "viewer.sh")
        Dim seen As String = IO.Path.Combine(folder, "viewer.args")
        IO.File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$@"" > '" & seen & "'" & vbLf)
        Process.Start("chmod", "+x " & viewer).WaitForExit()
        ' Under Mono the help viewer is the program MONO_HELP_VIEWER names.
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
        Try
            form.ContentsToolStripMenuItem.PerformClick()
            Dim until As DateTime = DateTime.Now.AddSeconds(10)
            Do While Not IO.File.Exists(seen) AndAlso DateTime.Now < until
                Threading.Thread.Sleep(50)
            Loop
            Assert.Contains(form.HelpProvider1.HelpNamespace, IO.File.ReadAllText(seen))
        Finally
            Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Nothing)
            form.Dispose()
        End Try
    End Sub
    <Fact>
    Public Sub TheEditMenuDoesNothingWithNoTabbedDocumentOpen()
        Dim form = StartMainWindow()
        Try
            For Each doc In form.SandDockManager1.GetDockControls().Where(Function(d) d.DockSituation = TD.SandDock.DockSituation.Document).ToArray()
                doc.Close()
            Next
            Assert.Null(form.SandDockManager1.ActiveTabbedDocument)
            For Each item In {form.UndoTSMI, form.CutTSMI, form.CopyTSMI, form.PasteTSMI, form.SelectAllTSMI}
                item.PerformClick()
            Next
        Finally
            form.Dispose()
        End Try
    End Sub
    <Fact>
    Public Sub CloseWithPromptRemovesTheDocumentAndItsRow()
        Dim form = StartMainWindow()
        Dim gps = CType(BridgeUtilities.GpsTable, DataTable)
        Dim row = gps.NewRow()
        row("ID") = "$GPS1"
        gps.Rows.Add(row)
        Dim doc As New TD.SandDock.UserTabbedDocument()
        doc.Manager = form.SandDockManager1
        doc.TabText = "$GPS1"
        doc.Open()
        ' Answer Yes in the prompt when it comes up.
        Dim answer As New Timer() With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If f IsNot form AndAlso f.Modal Then f.DialogResult = DialogResult.Yes
                                    Next
                                End Sub
        Try
            answer.Start()
            form.CloseDocumentToolStripMenuItem.PerformClick()
            Assert.Equal(0, gps.Select("ID = '$GPS1'").Length)
            Assert.Equal(TD.SandDock.DockSituation.None, doc.DockSituation)
        Finally
            answer.Dispose()
            form.Dispose()
        End Try
    End Sub
End Class
