' frmMain's save-path helpers that SaveDocument and SaveDocumentAs (frmMain.TextEditor) call and no piece held:
' the save dialog's settings, showing it, the file it chose, and writing a RichTextBox's text to a file.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub SetCreatePrompt(ByVal dialog As SaveFileDialog, ByVal value As Boolean)
        dialog.CreatePrompt = value
    End Sub

    Private Sub SetOverwritePrompt(ByVal dialog As SaveFileDialog, ByVal value As Boolean)
        dialog.OverwritePrompt = value
    End Sub

    Private Sub SetDialogDefaultExt(ByVal dialog As FileDialog, ByVal extension As String)
        dialog.DefaultExt = extension
    End Sub

    Private Sub SetDialogAddExtension(ByVal dialog As FileDialog, ByVal value As Boolean)
        dialog.AddExtension = value
    End Sub

    Private Sub SetDialogTitle(ByVal dialog As FileDialog, ByVal title As String)
        dialog.Title = title
    End Sub

    Private Sub SetDialogFilter(ByVal dialog As FileDialog, ByVal filter As String)
        dialog.Filter = filter
    End Sub

    Private Sub SetDialogFileName(ByVal dialog As FileDialog, ByVal fileName As String)
        dialog.FileName = fileName
    End Sub

    Private Function ShowCommonDialog(ByVal dialog As CommonDialog) As DialogResult
        Return dialog.ShowDialog(Me)
    End Function

    Private Function GetSelectedFileName(ByVal dialog As FileDialog) As String
        Return dialog.FileName
    End Function

    Private Sub SaveRichText(ByVal editor As RichTextBox, ByVal path As String, ByVal fileType As RichTextBoxStreamType)
        editor.SaveFile(path, fileType)
    End Sub

End Class
