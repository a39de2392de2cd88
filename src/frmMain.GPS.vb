' frmMain's parts that open the own-ship GPS document (BaseGPS).
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub OpenGpsTarget(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGPS1.Click
        Dim title As String
        ' Every control docked as a document is cast to TabbedDocument, so a docked document of
        ' any other type would stop this loop with a cast error.
        For Each document As TD.SandDock.DockControl In Me.SandDockManager1.GetDockControlsByDockSituation(TD.SandDock.DockSituation.Document)

            ' The match is on an empty TabText alone, so the first document with that text is
            ' reopened, whatever its type, and no new window is made.
            If CType(document, TD.SandDock.TabbedDocument).TabText = "" Then
                CType(document, TD.SandDock.TabbedDocument).Open()
                Exit Sub

            End If
        Next

        title = ""
        Dim gpsSetting As New BaseGPS
        gpsSetting.Manager = Me.SandDockManager1
        ' The new window gets the same empty TabText that the loop searches for, so the next call
        ' finds and reuses it instead of adding another tab.
        gpsSetting.TabText = title
        gpsSetting.Text = gpsSetting.TabText
        gpsSetting.Open()

    End Sub

    Private Sub RefreshTabbedDocuments(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGPS2.Click
        Dim title As String
        For Each document As TD.SandDock.DockControl In Me.SandDockManager1.GetDockControlsByDockSituation(TD.SandDock.DockSituation.Document)
            If CType(document, TD.SandDock.TabbedDocument).TabText = "" Then
                CType(document, TD.SandDock.TabbedDocument).Open()
                Exit Sub

            End If
        Next

        title = ""
        Dim gpsSetting As New BaseGPS
        gpsSetting.Manager = Me.SandDockManager1
        gpsSetting.TabText = title
        gpsSetting.Text = gpsSetting.TabText
        gpsSetting.Open()
    End Sub

End Class
