' Code in this part of the main form removes instrument rows from shared tables, closes the log
' writer, prints the active text document and opens the About box and help. Removal picks a table
' by the first three characters of an identifier, deletes the first row whose ID matches and then
' calls ResetHelper. Printing depends on InitializePrintPreview filling _printText and
' _unprintedText before the preview dialog raises PrintPage, which then uses up _unprintedText
' page by page.
Imports AisInstrumentData

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Main private variables"
#End Region

#Region "Log print out"
    ''' <summary>
    ''' The first three characters pick the table, but the match is on the whole string e against
    ''' each row's ID. An unknown prefix removes nothing, and ResetHelper still runs in every case.
    ''' </summary>
    Private Sub ExportSentence(ByVal e As String)
        Dim _sIdent As String = Mid(e, 1, 3)
        Select Case _sIdent
            Case "$AR"
                For Each dr As dsInstruments.dtWeatherRow In BridgeUtilities.WeatherTable.Rows
                    If dr.ID = e Then
                        BridgeUtilities.WeatherTable.Rows.Remove(dr)
                        ' Leaving the loop straight after Remove keeps the For Each from going on
                        ' over a collection it has just changed, and only the first matching row
                        ' is removed.
                        Exit For
                    End If
                Next
            Case "$GP"
                For Each dr As dsInstruments.GpsRow In BridgeUtilities.GpsTable.Rows
                    If dr.ID = e Then
                        BridgeUtilities.GpsTable.Rows.Remove(dr)
                        Exit For
                    End If
                Next
            Case "$DB"
                For Each dr As dsInstruments.dtSounderRow In BridgeUtilities.SounderTable.Rows
                    If dr.ID = e Then
                        BridgeUtilities.SounderTable.Rows.Remove(dr)
                        Exit For
                    End If
                Next
            Case "$HE"
                For Each dr As dsInstruments.dtHeadingRow In BridgeUtilities.HeadingTable.Rows
                    If dr.ID = e Then
                        BridgeUtilities.HeadingTable.Rows.Remove(dr)
                        Exit For
                    End If
                Next
            Case "$VD"
                For Each dr As dsInstruments.dtVelocityRow In BridgeUtilities.VelocityTable.Rows
                    If dr.ID = e Then
                        BridgeUtilities.VelocityTable.Rows.Remove(dr)
                        Exit For
                    End If
                Next
            Case "$RA"
                For Each dr As dsInstruments.dtRadarRow In BridgeUtilities.RadarTable.Rows
                    If dr.ID = e Then
                        BridgeUtilities.RadarTable.Rows.Remove(dr)
                        Exit For
                    End If
                Next
            Case "OTH"
                For Each dr As dsInstruments.dtCustomRow In BridgeUtilities.CustomTable.Rows
                    If dr.ID = e Then
                        BridgeUtilities.CustomTable.Rows.Remove(dr)
                        Exit For
                    End If
                Next
            Case "TGT"
                For Each dr As dsInstruments.dtTargetRow In BridgeUtilities.InstrumentTargetTable.Rows
                    If dr.ID = e Then
                        BridgeUtilities.InstrumentTargetTable.Rows.Remove(dr)
                        Exit For
                    End If
                Next
        End Select

        ResetHelper()
    End Sub

    Private Sub CloseLogWriter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The log writer is closed and released only when the value read from sender converts to
        ' False; both branches write back to sender first.
        If CBool(CallByName(sender, "", CallType.Get)) Then
            CallByName(sender, "", CallType.Let, "")
        Else
            CallByName(sender, "", CallType.Let, "")
            ' Any error from Close is swallowed, so _logWriter is set to Nothing whether or not
            ' the close succeeded.
            Try
                _logWriter.Close()
            Catch _Err As Exception
            End Try
            _logWriter = Nothing
        End If
    End Sub

    Private Sub HandleLoad(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Both arguments are Nothing because InitializePrintPreview uses neither of them.
        InitializePrintPreview(Nothing, Nothing)
    End Sub

    Private Sub InitializePrintPreview(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Nothing is previewed unless a tabbed document is active and its active control is a
        ' RichTextBox.
        If sandDockManager1.ActiveTabbedDocument Is Nothing Then Exit Sub
        If Not TypeOf sandDockManager1.ActiveTabbedDocument.ActiveControl Is RichTextBox Then Exit Sub

        Dim myRichTextBox As New RichTextBox
        myRichTextBox = CType(sandDockManager1.ActiveTabbedDocument.ActiveControl, RichTextBox)

        ' _printText keeps the full text. _unprintedText holds whatever is still unprinted and
        ' shrinks page by page.
        _printText = myRichTextBox.Text
        _unprintedText = _printText
        _printPreviewDialog.ClientSize = New System.Drawing.Size(900, 600)
        ' Attaching printDocument1 makes the preview raise printDocument1_PrintPage, which reads
        ' the two text fields set just above.
        _printPreviewDialog.Document = printDocument1
        _printPreviewDialog.ShowDialog()
    End Sub

    Public Sub printDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles printDocument1.PrintPage
        Dim chars As Integer
        Dim lines As Integer

        chars = 0
        lines = 0

        Dim myFont As New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point)

        ' MeasureString reports in chars how many characters of the remaining text fit inside the
        ' margins in this font and format, and DrawString draws with the same settings so the two
        ' agree.
        e.Graphics.MeasureString(_unprintedText, myFont, e.MarginBounds.Size, StringFormat.GenericTypographic, chars, lines)
        e.Graphics.DrawString(_unprintedText, myFont, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
        myFont.Dispose()

        ' Dropping the characters that fit leaves the rest for the next page. For example, 5000
        ' characters with 3200 fitting leaves 1800, so HasMorePages is True, and a second page
        ' that takes those 1800 leaves 0.
        _unprintedText = _unprintedText.Substring(chars)
        e.HasMorePages = _unprintedText.Length > 0

        If Not e.HasMorePages Then
            ' Restoring the full text after the last page lets a later print run from the preview
            ' start again at the beginning.
            _unprintedText = _printText
        End If
    End Sub

#End Region

#Region "About"
    ''' <summary>
    ''' This shows the same modal frmAbout as the menu handler below; no Handles clause connects it
    ''' to an event here.
    ''' </summary>
    Private Sub ShowAboutBox(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim _frmAbout As New frmAbout
        _frmAbout.ShowDialog()
    End Sub

    Private Sub OnAboutMenuClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim _frmAbout As New frmAbout
        _frmAbout.ShowDialog()
    End Sub
#End Region

#Region "Help"
    Private Sub OnOpenClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click, HelpToolStripButton.Click
        ' All three help handlers open the file named by helpProvider1.HelpNamespace, at its
        ' contents, its index or its search page.
        Help.ShowHelp(Me, helpProvider1.HelpNamespace)
    End Sub

    Private Sub OnSaveClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndexToolStripMenuItem.Click
        Help.ShowHelpIndex(Me, helpProvider1.HelpNamespace)
    End Sub

    Private Sub OnHelpSearchClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchToolStripMenuItem.Click
        ' HelpNavigator.Find with an empty parameter opens the help file's search page.
        Help.ShowHelp(Me, helpProvider1.HelpNamespace, HelpNavigator.Find, "")
    End Sub
#End Region

End Class
