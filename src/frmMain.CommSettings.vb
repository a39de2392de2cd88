' frmMain's parts that open or use the communication settings document (BaseCommSettings);
' SaveStateOnClose calls UpdateCommSettingsOnClose as a partial method.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Dim Comm As BaseCommSettings

    ''' <summary>
    ''' The new-document menu item and toolbar button stay disabled once this runs; nothing here
    ''' turns them back on.
    ''' </summary>
    Private Sub UpdateControlStates(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommunicationsSettingsToolStripMenuItem.Click
        NewDocTSMI.Enabled = False
        NewDocTSB.Enabled = False
        ConfigureCommSettings()
    End Sub

    Private Sub ApplyControlStates(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommunicationsSettingsToolstripButton.Click
        NewDocTSMI.Enabled = False
        NewDocTSB.Enabled = False
        ConfigureCommSettings()
    End Sub

    Private Sub ConfigureCommSettings()
        ssStatus.Text = ""
        ' No search for an existing window is made here, so each call opens another communication
        ' settings tab.
        Dim gpsSetting As New BaseCommSettings
        gpsSetting.Manager = Me.SandDockManager1
        ' The same title the document's reset keeps open (BaseCommSettings.CloseDockedControls).
        gpsSetting.TabText = ResourceStrings.StringTable.GetString(14336)
        gpsSetting.Text = gpsSetting.TabText
        gpsSetting.Open()
        ssStatus.Text = ""
    End Sub

    ''' <summary>
    ''' Re-enables the menu item of the panel being closed, so that view can be opened again.
    ''' </summary>
    Private Sub OnDockControlClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles SandDockManager1.DockControlClosing

        If e.DockControl.Name = "dItemListW" Then
            optstrp_ShowItemList.Enabled = True
            GoTo setItemDockForm
        End If
        If e.DockControl.Name = "dPrevResult" Then
            optstrp_PreviewResult.Enabled = True
            GoTo setItemDockForm
        End If

setItemDockForm:
        ' Reached on every close, whichever panel it is, so Comm is replaced each time.
        Comm = New BaseCommSettings
    End Sub

    ''' <summary>
    ''' Called from SaveStateOnClose: the port settings go into the settings rows before they are written.
    ''' </summary>
    Private Sub UpdateCommSettingsOnClose()
        UpdateCommSettingsComPort(New BaseCommSettings())
    End Sub

    ''' <summary>
    ''' Takes the ports' settings into the communication settings rows through the document's own
    ''' UpdateComPortSettings (its grid rows, then BridgeUtilities.SaveCommSettings).
    ''' </summary>
    Private Sub UpdateCommSettingsComPort(ByVal commSettings As BaseCommSettings)
        commSettings.UpdateComPortSettings()
    End Sub
End Class
