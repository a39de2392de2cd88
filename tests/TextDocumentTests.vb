Imports System.Reflection
Imports AISTargetsCreator

' Text documents in the main window (under xvfb): new, open, the edit commands and the print preview.
Public Class TextDocumentTests
    Private Shared Function TextBoxOf(ByVal doc As Control) As RichTextBox
        Return CType(doc.Controls(ResourceStrings.StringTable.GetString(7752)).Controls(0), RichTextBox)
    End Function

    <Fact>
    Public Sub NewDocumentOpensAnEmptyTextTab()
        Dim form = MainWindowTests.StartMainWindow()
        Try
            form.NewDocTSMI.PerformClick()
            Dim doc = form.SandDockManager1.ActiveTabbedDocument
            Assert.IsType(Of BaseTextEditor)(doc)
            Assert.Equal("RichText", doc.Tag)
            Assert.Equal(ResourceStrings.StringTable.GetString(23772) & "1", doc.TabText)
            Assert.Equal("", TextBoxOf(doc).Text)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OpenLoadsTheChosenFile()
        Dim form = MainWindowTests.StartMainWindow()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "aistc-open-" & Guid.NewGuid().ToString("N") & ".txt")
        IO.File.WriteAllText(file, "line one" & vbLf & "line two")
        Try
            ' Mono's file dialog: the file name is typed and Open is pressed.
            RegistrationTests.WhileModal(Sub() form.OpenDocTSMI.PerformClick(),
                Sub(dialog)
                    Dim fields = GetType(FileDialog)
                    CType(fields.GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form.OpenFileDialog1), ComboBox).Text = file
                    CType(fields.GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form.OpenFileDialog1), Button).PerformClick()
                End Sub)
            Dim doc = form.SandDockManager1.ActiveTabbedDocument
            Assert.Equal(IO.Path.GetFileName(file), doc.TabText)
            Assert.Equal("line one" & vbLf & "line two", TextBoxOf(doc).Text)
        Finally
            form.Dispose()
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub SelectAllCutAndPasteWorkOnTheDocumentText()
        Dim form = MainWindowTests.StartMainWindow()
        Try
            form.NewDocTSMI.PerformClick()
            Dim doc = form.SandDockManager1.ActiveTabbedDocument
            Dim text = TextBoxOf(doc)
            text.Text = "abc"
            doc.ActiveControl = text
            form.SelectAllTSMI.PerformClick()
            form.CutTSMI.PerformClick()
            Assert.Equal("", text.Text)
            Assert.Equal("abc", Clipboard.GetText())
            form.PasteTSMI.PerformClick()
            Assert.StartsWith("abc", text.Text)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub PrintPreviewPagesTheDocumentText()
        Dim form = MainWindowTests.StartMainWindow()
        Try
            form.NewDocTSMI.PerformClick()
            Dim doc = form.SandDockManager1.ActiveTabbedDocument
            Dim text = TextBoxOf(doc)
            text.Text = String.Join(vbLf, Enumerable.Range(1, 90).Select(Function(i) "Line " & i))
            doc.ActiveControl = text
            ' With no printer installed (this machine), the preview dialog says so; the pages come
            ' from its document's PrintPage over the text the preview took.
            Dim previewed As Boolean = False
            RegistrationTests.WhileModal(Sub() form.PrintPreviewTSMI.PerformClick(), Sub(dialog)
                                                                                        previewed = previewed Or TypeOf dialog Is PrintPreviewDialog
                                                                                        dialog.Close()
                                                                                    End Sub)
            Assert.True(previewed)
            Dim pages As Integer = 0
            Using page As New Bitmap(850, 1100)
                Using g = Graphics.FromImage(page)
                    Dim e As New Drawing.Printing.PrintPageEventArgs(g, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), Nothing)
                    Do
                        pages += 1
                        form.printDocument1_PrintPage(form.printDocument1, e)
                    Loop While e.HasMorePages AndAlso pages < 10
                End Using
            End Using
            Assert.Equal(2, pages)
        Finally
            form.Dispose()
        End Try
    End Sub
End Class
