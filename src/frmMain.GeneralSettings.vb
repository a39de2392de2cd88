' frmMain's parts that open the general settings document (BaseGeneralSettings).
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub ResetDockLayoutClick(ByVal e As System.Object, ByVal o As System.EventArgs) Handles GeneralSettingsToolStripMenuItem.Click
        Call SetToolStripItemEnabled(GetDockLayoutItem(Me), False)
        Call SaveGeneralSettings()
    End Sub

    Private Sub ResetDockLayoutMenuClick(ByVal e As System.Object, ByVal o As System.EventArgs) Handles GeneralSettingsToolstripButton.Click
        Call SetToolStripItemEnabled(GetDockLayoutItem(Me), False)
        Call SaveGeneralSettings()
    End Sub

    Private Sub SaveGeneralSettings()
        Dim settings As New BaseGeneralSettings
        Call SetDockControlManager(settings, GetDockManager(Me))
        Call SetDockControlTabText(settings, "INIFILE")
        ' The tab text and the window text stay the same.
        Call SetDockControlText(settings, GetDockControlTabText(settings))
        Call OpenTabbedDocument(settings)
    End Sub

End Class
