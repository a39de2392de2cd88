Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub OpenGpsTarget(ByVal sender As System.Object, ByVal e As System.EventArgs)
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

    Private Sub RefreshTabbedDocuments(ByVal sender As System.Object, ByVal e As System.EventArgs)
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

    ''' <summary>
    ''' The new-document menu item and toolbar button stay disabled once this runs; nothing here
    ''' turns them back on.
    ''' </summary>
    Private Sub UpdateControlStates(ByVal sender As Object, ByVal e As System.EventArgs)
        NewDocTSMI.Enabled = False
        NewDocTSB.Enabled = False
        ConfigureCommSettings()
    End Sub

    Private Sub ApplyControlStates(ByVal sender As System.Object, ByVal e As System.EventArgs)
        NewDocTSMI.Enabled = False
        NewDocTSB.Enabled = False
        ConfigureCommSettings()
    End Sub

    Private Sub ConfigureCommSettings()
        ToolStripStatusLabel1.Text = ""
        ' No search for an existing window is made here, so each call opens another communication
        ' settings tab.
        Dim gpsSetting As New BaseCommSettings
        gpsSetting.Manager = Me.SandDockManager1
        gpsSetting.TabText = ""
        gpsSetting.Text = gpsSetting.TabText
        gpsSetting.Open()
        ToolStripStatusLabel1.Text = ""
    End Sub

    Private Sub OnNoOpEventOne(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub OnNoOpEventTwo(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub OnClearClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ClearInputFields()
    End Sub

    Private Sub OnSaveClick2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ClearInputControls()
    End Sub

    Private Sub OnResetClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ResetInputFields()
    End Sub

    Private Sub OnSendClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SwapInputControl()
    End Sub

    Private Sub OnRefreshClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ResetInputControls()
    End Sub

    ''' <summary>
    ''' Runs Undo on the focused control of the active tab, and expects a tabbed document to be
    ''' active. RichTextBox, TextBox and MaskedTextBox each derive from TextBoxBase and not from one
    ''' another, so at most one branch runs. Any other focused control is left alone.
    ''' </summary>
    Friend Sub ClearInputFields()
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is System.Windows.Forms.RichTextBox Then
            Dim richText As New System.Windows.Forms.RichTextBox
            richText = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, System.Windows.Forms.RichTextBox)
            richText.Undo()
        End If
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is System.Windows.Forms.TextBox Then
            Dim plainText As New System.Windows.Forms.TextBox
            plainText = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, System.Windows.Forms.TextBox)
            plainText.Undo()
        End If
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is System.Windows.Forms.MaskedTextBox Then
            Dim maskedText As New System.Windows.Forms.MaskedTextBox
            maskedText = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, System.Windows.Forms.MaskedTextBox)
            maskedText.Undo()
        End If
    End Sub

    ''' <summary>
    ''' Copies the selection of the focused text control to the clipboard, with the same checks and
    ''' the same single-branch rule as ClearInputFields.
    ''' </summary>
    Friend Sub ResetInputFields()
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is System.Windows.Forms.RichTextBox Then
            Dim richText As New System.Windows.Forms.RichTextBox
            richText = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, System.Windows.Forms.RichTextBox)
            richText.Copy()
        End If
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is System.Windows.Forms.TextBox Then
            Dim plainText As New System.Windows.Forms.TextBox
            plainText = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, System.Windows.Forms.TextBox)
            plainText.Copy()
        End If
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is System.Windows.Forms.MaskedTextBox Then
            Dim maskedText As New System.Windows.Forms.MaskedTextBox
            maskedText = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, System.Windows.Forms.MaskedTextBox)
            maskedText.Copy()
        End If
    End Sub
End Class
