' The program's text document (no file of the first commit held it), written from its callers in
' frmMain (AddNewDoc_Click, OpenTextEditor, HandleSaveCommand, SaveDocument, SaveDocumentAs, the edit
' commands and the print preview): a tabbed document holding one RichTextBox.
Public Class BaseTextEditor
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>The save dialog; AddNewDoc_Click and OpenTextEditor give it the tab text as file name.</summary>
    Friend SaveFileDialog1 As New SaveFileDialog

    ''' <summary>True once the text is edited; a successful save clears it.</summary>
    Friend TextModified As Boolean

    ''' <summary>
    ''' The child OpenTextEditor finds by name; its text is the path of the file the document is
    ''' opened on, and setting it loads that file's text.
    ''' </summary>
    Friend WithEvents pnlText As Panel

    ''' <summary>Holds the document's text.</summary>
    Friend WithEvents rtbText As RichTextBox

    Public Sub New()
        pnlText = New Panel()
        rtbText = New RichTextBox()
        pnlText.Name = ResourceStrings.StringTable.GetString(7752)
        pnlText.Dock = DockStyle.Fill
        rtbText.Name = "rtbText"
        rtbText.Dock = DockStyle.Fill
        rtbText.AcceptsTab = True
        pnlText.Controls.Add(rtbText)
        Me.Controls.Add(pnlText)
        ' frmMain's save, print and edit paths tell a text document by this tag.
        Me.Tag = "RichText"
    End Sub

    Private Sub pnlText_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles pnlText.TextChanged
        rtbText.LoadFile(pnlText.Text, RichTextBoxStreamType.PlainText)
        TextModified = False
    End Sub

    Private Sub rtbText_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rtbText.TextChanged
        TextModified = True
    End Sub

End Class
