' frmMain's parts that open the targets manager document (BaseSelectTargets); the rest of frmMain
' calls OpenTargetsManager as a partial method.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ' The targets manager document that is open (BaseSelectTargets closes it through this field).
    Friend dcSelectTargets As BaseSelectTargets

    ''' <summary>
    ''' Opens the targets manager document at start (called from InitializeFromSettings).
    ''' </summary>
    Private Sub OpenTargetsManager()
        Dim targets As New BaseSelectTargets()
        ' The manager is assigned before Open so the document opens inside this window's SandDock
        ' layout.
        targets.Manager = SandDockManager1
        targets.TabText = Localization.ColumnNames.GetString(23446)
        targets.Text = targets.TabText
        targets.Open()
        dcSelectTargets = targets
    End Sub

    Private Sub ShowSelectTargetsDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles TargetsManagerPanelToolStripMenuItem.Click
        Dim dialVal As New BaseSelectTargets

        dialVal.Manager = SandDockManager1
        dialVal.TabText = "BaseSelectTargets"
        dialVal.Text = dialVal.TabText
        dialVal.Open()
        ssStatus.Text = ""
    End Sub

End Class
