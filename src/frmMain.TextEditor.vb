Imports System.IO

' frmMain's parts that create, open and save text documents (BaseTextEditor).
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub AddNewDoc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewDocTSMI.Click, NewDocTSB.Click
        Dim newBaseTextEditor As New BaseTextEditor
        newBaseTextEditor.Manager = Me.SandDockManager1
        _clickCount += 1
        newBaseTextEditor.TabText = ResourceStrings.StringTable.GetString(23772) & _clickCount
        ' Save offers the tab text as the default file name.
        newBaseTextEditor.SaveFileDialog1.FileName = newBaseTextEditor.TabText
        newBaseTextEditor.Open()
    End Sub

    Private Sub OpenTextEditor(ByVal sender As Object, ByVal e As EventArgs)
        Dim fileName As String
        ' Cleared so the dialog does not preselect the previously chosen file.
        OpenFileDialog1.FileName = String.Empty
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            fileName = OpenFileDialog1.FileName
            Dim newBaseTextEditor As New BaseTextEditor
            newBaseTextEditor.Manager = Me.SandDockManager1
            newBaseTextEditor.Controls(ResourceStrings.StringTable.GetString(7752)).Text = fileName
            ' Incremented even though the tab name comes from the file. After new, open, new,
            ' the second new document is numbered 3.
            _clickCount += 1
            newBaseTextEditor.TabText = GetFileNameOnly(fileName)
            newBaseTextEditor.SaveFileDialog1.FileName = newBaseTextEditor.TabText
            newBaseTextEditor.Open()
        End If
    End Sub

    Private Sub ForwardHelpAction(ByVal e As System.Object, ByVal o As System.EventArgs)
        OpenTextEditor(e, o)
    End Sub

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

End Class
