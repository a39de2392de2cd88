Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub OnNoOpEventOne(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub OnNoOpEventTwo(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub OnUndoClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UndoActiveControl()
    End Sub

    Private Sub OnCutClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CutActiveControl()
    End Sub

    Private Sub OnCopyClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CopyActiveControl()
    End Sub

    Private Sub OnPasteClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PasteActiveControl()
    End Sub

    Private Sub OnSelectAllClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SelectAllActiveControl()
    End Sub

    ''' <summary>
    ''' Runs Undo on the focused control of the active tab, and does nothing when no tabbed document is
    ''' active. RichTextBox, TextBox and MaskedTextBox each derive from TextBoxBase and not from one
    ''' another, so at most one branch runs. Any other focused control is left alone.
    ''' </summary>
    Friend Sub UndoActiveControl()
        If Me.SandDockManager1.ActiveTabbedDocument Is Nothing Then Exit Sub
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
    ''' the same single-branch rule as UndoActiveControl.
    ''' </summary>
    Friend Sub CopyActiveControl()
        If Me.SandDockManager1.ActiveTabbedDocument Is Nothing Then Exit Sub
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
