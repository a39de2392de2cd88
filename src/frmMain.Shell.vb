Imports System.IO
Imports TD.SandDock

' frmMain's members that the other pieces call and no piece held: the licence step, the exit steps
' and the small docking/control helpers of frmMain.CloseDocumentAndNaming.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Start"

    ''' <summary>
    ''' The registration check: a registered program shows the user's name in the title.
    ''' </summary>
    Private Function IsStateValid() As Boolean
        Return AisInstrumentData.BridgeUtilities.CheckStartupRegistration()
    End Function

    ''' <summary>
    ''' Tells the user what the update check found (a newer version and where to get it, none, or
    ''' no answer from the update service) and answers from the registration check. Unless told to
    ''' always speak, it stays quiet when there is no newer version to tell of.
    ''' </summary>
    Private Function IsUserLicensed(ByVal versionUpdate As clsVersionUpdate, ByVal tellAlways As Boolean) As Boolean
        Select Case versionUpdate.NewerVersionIsAvailable()
            Case clsVersionUpdate.NewVersionAvailable.Available
                MessageBox.Show("A newer version (" & versionUpdate.LatestVersionMajor & "." & versionUpdate.LatestVersionMinor & ") is available at " & versionUpdate.DownloadURL, "Check for updates", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Case clsVersionUpdate.NewVersionAvailable.NotAvailable
                If tellAlways Then MessageBox.Show("This is the latest version.", "Check for updates", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Case Else
                If tellAlways Then MessageBox.Show("The update service could not be reached.", "Check for updates", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select
        Return AisInstrumentData.BridgeUtilities.CheckStartupRegistration()
    End Function

    ''' <summary>
    ''' The licence step of the start: the registration dialog checks the registration when it loads;
    ''' unregistered, it stays up with its licence panel, else it closes at once.
    ''' </summary>
    Private Sub ShowLicenceStep(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
        _splashForm = New frmSplash()
        _splashForm.Show(Me)
        If _splashForm.showLicForm Then
            _splashForm.lblWait.Visible = False
            _splashForm.pnlLicense.Visible = True
        Else
            _splashForm.Close()
        End If
    End Sub

#End Region

#Region "Import"

    ''' <summary>File > Import targets: the targets text file into the targets table.</summary>
    Private Sub ImportTargets(ByVal sender As Object, ByVal e As EventArgs) Handles ImportTargetsToolStripMenuItem.Click
        AisInstrumentData.BridgeUtilities.RunTertiaryAction()
    End Sub

#End Region

#Region "Exit"

    Private Sub CloseForm(ByVal form As Form)
        form.Close()
    End Sub

    ''' <summary>Stops the serial send queue's worker.</summary>
    Private Sub InitializeExternalHelper()
        AisInstrumentData.BridgeUtilities.RunSecondaryAction()
    End Sub

    ''' <summary>
    ''' Writes the settings file and the instruments file (the one LoadInstrumentTables reads).
    ''' </summary>
    Private Sub RunExternalCleanup()
        AisInstrumentData.BridgeUtilities.SaveInstrumentSchema()
        AisInstrumentData.BridgeUtilities.WriteDataSetXml(AisInstrumentData.BridgeUtilities.InstrumentsDataSet, AisInstrumentData.BridgeUtilities.ConcatStrings(AisInstrumentData.BridgeUtilities.GetFullName(AisInstrumentData.BridgeUtilities.AppDataDirectory), ResourceStrings.StringTable.GetString(27452)), XmlWriteMode.WriteSchema)
    End Sub

    ''' <summary>Marks the data as changed after a document's row was removed.</summary>
    Private Sub ResetHelper()
        AisInstrumentData.BridgeUtilities.IsDirty = True
    End Sub

    ''' <summary>Opens the maker's page, as the registration dialog does.</summary>
    Private Sub OnWebClick(ByVal sender As Object, ByVal e As EventArgs)
        System.Diagnostics.Process.Start("http://vendor.example/about/")
    End Sub

#End Region

#Region "Docking and control helpers"

    Private Function GetDockManager(ByVal form As frmMain) As SandDockManager
        Return form.SandDockManager1
    End Function

    Private Function GetManagerActiveDocument(ByVal manager As SandDockManager) As TabbedDocument
        Return manager.ActiveTabbedDocument
    End Function

    Private Function GetManagerDockControls(ByVal manager As SandDockManager, ByVal situation As DockSituation) As DockControl()
        Return manager.GetDockControls(situation)
    End Function

    Private Function GetDockControlText(ByVal dockControl As DockControl) As String
        Return dockControl.Text
    End Function

    Private Function GetDockControlTabText(ByVal dockControl As DockControl) As String
        Return dockControl.TabText
    End Function

    Private Sub SetDockControlManager(ByVal dockControl As DockControl, ByVal manager As SandDockManager)
        dockControl.Manager = manager
    End Sub

    Private Sub SetDockControlTabText(ByVal dockControl As DockControl, ByVal text As String)
        dockControl.TabText = text
    End Sub

    Private Sub SetDockControlText(ByVal dockControl As DockControl, ByVal text As String)
        dockControl.Text = text
    End Sub

    Private Sub OpenTabbedDocument(ByVal document As DockControl)
        document.Open()
    End Sub

    ''' <summary>
    ''' Takes the document away without its Closing events, so a document that saves itself on closing
    ''' does not write back the row just removed.
    ''' </summary>
    Private Sub RemoveDockControl(ByVal dockControl As DockControl)
        dockControl.Dispose()
    End Sub

    Private Function GetDockLayoutItem(ByVal form As frmMain) As ToolStripItem
        Return form.mnuDockLayout
    End Function

    Private Sub SetToolStripItemEnabled(ByVal item As ToolStripItem, ByVal enabled As Boolean)
        item.Enabled = enabled
    End Sub

    Private Function GetControlTag(ByVal control As Control) As String
        Return CStr(control.Tag)
    End Function

    Private Function GetChildControls(ByVal control As Control) As Control.ControlCollection
        Return control.Controls
    End Function

    Private Function GetControlByKey(ByVal controls As Control.ControlCollection, ByVal key As String) As Control
        Return controls(key)
    End Function

    Private Function GetControlText(ByVal control As Control) As String
        Return control.Text
    End Function

    Private Function MidText(ByVal text As String, ByVal start As Integer, ByVal length As Integer) As String
        Return Mid(text, start, length)
    End Function

    Private Function GetFileNameOnly(ByVal path As String) As String
        Return System.IO.Path.GetFileName(path)
    End Function

    Private Function ListContains(ByVal list As Object, ByVal item As Object) As Boolean
        Return DirectCast(list, ArrayList).Contains(item)
    End Function

#End Region

End Class
