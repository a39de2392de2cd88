' Form logic for dock toggling, update checks, stopping a recording, late-bound calls over the
' Vessels collection, and appending entries to a command log file. WriteLogEntry reads its options
' from the first general-settings row and keeps one append-mode writer in the shared _logWriter
' field, so the writer is opened on the first successful call and reused after that. The
' form-closed handler and the menu item both route through CheckForUpdates and differ only in the
' Boolean flag they pass.
Imports System.IO
Imports System.Text
Imports TD.SandDock

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub ProcessVessels(ByVal e As Object, ByVal o As System.EventArgs)
        ' Each vessel is invoked by name through late binding, so the target method is resolved at
        ' run time and fails only when it is called.
        For Each objVessel As Object In Me.Vessels
            CallByName(objVessel, "", CallType.Method, Nothing, Nothing)
        Next
    End Sub

    Private Sub ToggleDockControls(ByVal e As Object, ByVal o As System.EventArgs) Handles tsbToggleDocks.Click, mnbtnToggleDocks.Click
        ' The branch is chosen by the toolbar button's current caption, and each branch rewrites
        ' both captions and the menu check state so the two controls stay in step.
        If Me.tsbToggleDocks.Text = "" Then
            Me.mnbtnToggleDocks.Checked = True
            Me.tsbToggleDocks.Text = ""
            Me.mnbtnToggleDocks.Text = ""
        Else
            Me.tsbToggleDocks.Text = ""
            Me.mnbtnToggleDocks.Checked = False
            Me.mnbtnToggleDocks.Text = ""
        End If
    End Sub

    Private Sub ConfirmStopRecording(ByVal e As Object, ByVal o As System.EventArgs)
        If MessageBox.Show("Are you sure to stop the recording?", "Stop recording", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
            ' Only an OK answer goes on to save state; Cancel leaves the recording running.
            Me.SaveStateOnClose(Nothing, Nothing)
        End If
    End Sub

    Private Sub OnCheckUpdatesClick(ByVal e As Object, ByVal o As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        Me.CheckForUpdates(True)
    End Sub

    Private Sub CheckForUpdates(ByVal e As Boolean)
        Dim _clsVersionUpdate As New clsVersionUpdate
        ' The flag is True for a user-requested check and False when the form closes.
        IsUserLicensed(_clsVersionUpdate, e)
    End Sub

    Private Sub WriteLogEntry(ByVal e As String, ByVal o As String, ByVal s As String)
        Dim dtGeneralSettings As dsSettings.dtGeneralSettingsRow
        Dim strLineToWrite As StringBuilder

        ' With no settings row the entry is silently dropped.
        If AisInstrumentData.BridgeUtilities.GeneralSettingsTable.Rows.Count > 0 Then
            dtGeneralSettings = CType(AisInstrumentData.BridgeUtilities.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)

            If dtGeneralSettings.tbLogFilePath = "" Or dtGeneralSettings.tbLogFilePath Is Nothing Then
                ' The default path is written back into the settings row, so later calls reuse it
                ' without recomputing it.
                dtGeneralSettings.tbLogFilePath = AisInstrumentData.BridgeUtilities.AppDataDirectory.ToString() & "/Command.txt"
            End If

            Try
                If Not File.Exists(dtGeneralSettings.tbLogFilePath) Then
                    ' The directory is created before the file, because File.Create fails if the
                    ' folder does not exist.
                    Directory.CreateDirectory(Path.GetDirectoryName(dtGeneralSettings.tbLogFilePath))
                    File.Create(dtGeneralSettings.tbLogFilePath).Close()
                End If

                If Me._logWriter Is Nothing Then
                    ' The writer appends in ASCII with a 10000-character buffer, and AutoFlush
                    ' pushes each Write to disk at once, so nothing is lost if the form exits
                    ' without closing it.
                    Me._logWriter = New StreamWriter(dtGeneralSettings.tbLogFilePath, True, Encoding.ASCII, 10000)
                    Me._logWriter.AutoFlush = True
                End If

                ' Null option columns are stored as the string "False" so that the CBool
                ' conversions below never see a null.
                If dtGeneralSettings.IschkLogDateTimeNull Then
                    dtGeneralSettings.chkLogDateTime = CStr(False)
                End If
                If dtGeneralSettings.IschkLogObjectIDNull Then
                    dtGeneralSettings.chkLogObjectID = CStr(False)
                End If
                If dtGeneralSettings.IschkLogPortNull Then
                    dtGeneralSettings.chkLogPort = CStr(False)
                End If

                ' Fields go in a fixed order: timestamp, then o, then s, then the message e last;
                ' Write adds no line terminator of its own.
                strLineToWrite = New StringBuilder()
                If CBool(dtGeneralSettings.chkLogDateTime) Then
                    strLineToWrite.Append(Now.ToString())
                    strLineToWrite.Append("")
                End If
                If CBool(dtGeneralSettings.chkLogObjectID) Then
                    strLineToWrite.Append(o)
                    strLineToWrite.Append("")
                End If
                If CBool(dtGeneralSettings.chkLogPort) Then
                    strLineToWrite.Append(s)
                    strLineToWrite.Append("")
                End If
                strLineToWrite.Append(e)
                Me._logWriter.Write(strLineToWrite.ToString())

            Catch ex As Exception
                ' Failures are only reported to the user and are not rethrown to the caller.
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub OnDockClosing(ByVal e As Object, ByVal o As DockControlClosingEventArgs)
    End Sub

    Private Sub OnCloseRequested(ByVal e As Object, ByVal o As System.EventArgs) Handles MyBase.FormClosed
        CheckForUpdates(False)
    End Sub

    Private Sub OnDockOpened(ByVal e As Object, ByVal o As System.EventArgs)
    End Sub

    Private Sub OnDockResized(ByVal e As Object, ByVal o As System.EventArgs)
    End Sub

    Private Sub OnDockSituationChanged(ByVal e As Object, ByVal o As System.EventArgs)
    End Sub

    Private Sub OnDockClosed(ByVal e As Object, ByVal o As System.EventArgs)
    End Sub

    Private Sub SetDockControlsEnabled(ByVal e As Boolean)
        Me.mnbtnButler.Enabled = e
        Me.mnbtnWin.Enabled = e
    End Sub

    Private Sub ExportVessels(ByVal e As Object, ByVal o As System.EventArgs)
        Dim sensor As DockControl
        Dim objVessel As Object

        ' Document-docked controls are closed before the vessels are processed and the menu
        ' buttons are re-enabled.
        For Each sensor In Me.SandDockManager1.GetDockControls()
            If sensor.DockSituation = DockSituation.Document Then
                sensor.Close()
            End If
        Next

        For Each objVessel In Me.Vessels
            ' Two late-bound calls per vessel, the first passing explicit Nothing arguments.
            CallByName(objVessel, "", CallType.Method, Nothing, Nothing)
            CallByName(objVessel, "", CallType.Method)
        Next

        Me.SetDockControlsEnabled(True)
    End Sub
End Class
