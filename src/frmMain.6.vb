Imports System.IO
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.ComponentModel.Design.Serialization
Imports TD.SandDock

Partial Public Class frmMain
    Inherits Form

#Region "Others"

    Private Sub ForwardOpenAction(ByVal e As System.Object, ByVal o As System.EventArgs)
        OnSaveClick2(e, o)
    End Sub

    Private Sub ForwardSettingsAction(ByVal e As System.Object, ByVal o As System.EventArgs)
        OnResetClick(e, o)
    End Sub

    Private Sub ForwardExportAction(ByVal e As System.Object, ByVal o As System.EventArgs)
        OnSendClick(e, o)
    End Sub

    Private Sub ForwardWebAction(ByVal e As System.Object, ByVal o As System.EventArgs)
        OnWebClick(e, o)
    End Sub

    Private Sub ForwardHelpAction(ByVal e As System.Object, ByVal o As System.EventArgs)
        OpenTextEditor(e, o)
    End Sub

    Private Sub RefreshOnLoad(ByVal e As System.Object, ByVal o As System.EventArgs)
        CloseForm(Me)
    End Sub

#End Region

#Region "Settings method"

    Private Sub ResetDockLayoutClick(ByVal e As System.Object, ByVal o As System.EventArgs)
        Call SetToolStripItemEnabled(GetDockLayoutItem(Me), False)
        Call SaveGeneralSettings()
    End Sub

    Private Sub ResetDockLayoutMenuClick(ByVal e As System.Object, ByVal o As System.EventArgs)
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

#End Region

#Region "New xml select File"

    Private Sub HandleSaveCommand(ByVal e As System.Object, ByVal o As System.EventArgs)
        If GetManagerActiveDocument(GetDockManager(Me)) Is Nothing Then Return

        If GetControlTag(GetManagerActiveDocument(GetDockManager(Me))) = "RichText" Then
            Call SaveDocument(e, o)
        Else
            Call RunExternalCleanup()
        End If
    End Sub

    Friend Sub SaveDocument(ByVal e As System.Object, ByVal o As System.EventArgs)
        Dim baseEditActiveChild As BaseTextEditor
        Dim editor As RichTextBox
        Dim sourceText As String

        If GetControlTag(GetManagerActiveDocument(GetDockManager(Me))) <> "RichText" Then Return

        ' With neither tab text nor child text to name a target, there is nowhere to write, so
        ' Save As chooses the file instead.
        If MidText(GetDockControlText(GetManagerActiveDocument(GetDockManager(Me))), 1, 4) = "" And GetControlText(GetControlByKey(GetChildControls(GetManagerActiveDocument(GetDockManager(Me))), "")) = "" Then
            Call SaveDocumentAs(e, o)
            Return
        End If

        baseEditActiveChild = CType(GetManagerActiveDocument(GetDockManager(Me)), BaseTextEditor)
        editor = New RichTextBox
        editor = CType(GetControlByKey(GetChildControls(GetControlByKey(GetChildControls(GetManagerActiveDocument(GetDockManager(Me))), "")), ""), RichTextBox)
        ' The child control's text is the file path that SaveRichText writes to.
        sourceText = GetControlText(GetControlByKey(GetChildControls(GetManagerActiveDocument(GetDockManager(Me))), ""))

        Try
            Call SaveRichText(editor, sourceText, System.Windows.Forms.RichTextBoxStreamType.PlainText)

            ' This is cleared only after the write succeeds. On IOException the document still
            ' counts as unsaved, and other exceptions are not caught here.
            baseEditActiveChild.TextModified = False 'Set modified property to False
        Catch ex As IO.IOException
            Call GetExceptionMessage(ex)
        End Try
    End Sub

    Friend Sub SaveDocumentAs(ByVal e As System.Object, ByVal o As System.EventArgs)
        Dim s1 As System.Windows.Forms.SaveFileDialog
        Dim BaseEditActiveChild As BaseTextEditor
        Dim editor As RichTextBox
        Dim sourceText As String

        If GetControlTag(GetManagerActiveDocument(GetDockManager(Me))) <> "RichText" Then Return

        s1 = New System.Windows.Forms.SaveFileDialog
        Call SetCreatePrompt(s1, True)
        Call SetDialogDefaultExt(s1, "")
        Call SetOverwritePrompt(s1, True)
        Call SetDialogAddExtension(s1, True)
        Call SetDialogTitle(s1, "Save As")
        Call SetDialogFilter(s1, "Text Files (.txt)|*.txt|Xml Files (.xml)|*.xml")
        ' The dialog starts with the document's current file name.
        Call SetDialogFileName(s1, GetFileNameOnly(GetDockControlText(GetManagerActiveDocument(GetDockManager(Me)))))

        ' Cancelling the dialog leaves the document and its modified flag unchanged.
        If ShowCommonDialog(s1) <> DialogResult.OK Then Return

        BaseEditActiveChild = CType(GetManagerActiveDocument(GetDockManager(Me)), BaseTextEditor)
        editor = New RichTextBox
        editor = CType(GetControlByKey(GetChildControls(GetControlByKey(GetChildControls(GetManagerActiveDocument(GetDockManager(Me))), "")), ""), RichTextBox)
        sourceText = GetSelectedFileName(s1)

        Try
            Call SaveRichText(editor, sourceText, System.Windows.Forms.RichTextBoxStreamType.PlainText)

            BaseEditActiveChild.TextModified = False 'Set modified property to False
        Catch ex As IO.IOException
            Call GetExceptionMessage(ex)
        End Try
    End Sub

#End Region

    Private Function GetNullState() As Object
        Return Nothing
    End Function

#Region "NewSaveXmlWay"

    Private Sub CloseDocumentWithPrompt(ByVal e As System.Object, ByVal o As System.EventArgs)
        Dim Result As DialogResult

        If GetManagerActiveDocument(GetDockManager(Me)) Is Nothing Then Return

        Result = ShowMessage("" & GetDockControlTabText(GetManagerActiveDocument(GetDockManager(Me))) & "", "", System.Windows.Forms.MessageBoxButtons.YesNoCancel)

        ' Only Yes exports and closes the document. No and Cancel both leave it open.
        If Result = DialogResult.Cancel Then Return

        If Result = DialogResult.Yes Then
            ' Any exception here is swallowed. If the export throws, the removal is skipped and
            ' the document stays open.
            Try
                ' The export must run before the removal, because both calls look up the active
                ' document, which changes once it is removed.
                Call ExportSentence(GetDockControlTabText(GetManagerActiveDocument(GetDockManager(Me))))
                Call RemoveDockControl(GetManagerActiveDocument(GetDockManager(Me)))
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Function FindDocumentPathByName(ByVal e As String) As String
        Dim sVarNameExt As String
        Dim sIndex As Integer
        Dim MyControls() As DockControl
        Dim MyDocument As TD.SandDock.TabbedDocument

        sVarNameExt = MidText(e, 1, 3)
        MyControls = CType(GetManagerDockControls(GetDockManager(Me), TD.SandDock.DockSituation.Document), DockControl())
        ' Every document-docked control must be a TabbedDocument, or this For Each throws
        ' InvalidCastException.
        For Each MyDocument In MyControls
            ' Tab names that share the prefix are added to RecordQueue, so the check below skips
            ' them.
            If MidText(GetDockControlTabText(MyDocument), 1, 3) = sVarNameExt Then
                Call AddToList(AisInstrumentData.BridgeUtilities.RecordQueue, GetDockControlTabText(MyDocument))
            End If
        Next

        ' Takes the first suffix from 1 to 9999 whose name is not already in RecordQueue, for
        ' example "Doc1" and "Doc2" taken gives "Doc3". If every suffix is taken, the loop ends
        ' with the "9999" name.
        For sIndex = 1 To 9999
            sVarNameExt = e & sIndex.ToString
            If Not ListContains(AisInstrumentData.BridgeUtilities.RecordQueue, sVarNameExt) Then Exit For
        Next

        Return sVarNameExt
    End Function

#End Region

End Class
