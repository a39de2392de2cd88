' Handles menu commands for the tabbed document area. Edit and web actions forward to their click
' handlers, the exit item closes the form, and closing a document asks first and then exports it
' before removing it. A naming helper collects matching open tab names into a shared record queue,
' then picks the first free numeric suffix.
Imports System.IO
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.ComponentModel.Design.Serialization
Imports TD.SandDock

Partial Public Class frmMain
    Inherits Form

#Region "Others"

    ''' <summary>
    ''' The cut, copy, paste and web forwarders pass the sender and arguments through unchanged, so
    ''' each behaves exactly like the click handler it calls.
    ''' </summary>
    Private Sub ForwardCutAction(ByVal e As System.Object, ByVal o As System.EventArgs)
        OnCutClick(e, o)
    End Sub

    Private Sub ForwardCopyAction(ByVal e As System.Object, ByVal o As System.EventArgs)
        OnCopyClick(e, o)
    End Sub

    Private Sub ForwardPasteAction(ByVal e As System.Object, ByVal o As System.EventArgs)
        OnPasteClick(e, o)
    End Sub

    Private Sub ForwardWebAction(ByVal e As System.Object, ByVal o As System.EventArgs)
        OnWebClick(e, o)
    End Sub

    Private Sub RefreshOnLoad(ByVal e As System.Object, ByVal o As System.EventArgs) Handles ExitToolStripMenuItem.Click
        CloseForm(Me)
    End Sub

#End Region

#Region "Settings method"

#End Region

#Region "New xml select File"

#End Region

    Private Function GetNullState() As Object
        Return Nothing
    End Function

#Region "NewSaveXmlWay"

    Private Sub CloseDocumentWithPrompt(ByVal e As System.Object, ByVal o As System.EventArgs) Handles CloseDocumentToolStripMenuItem.Click
        Dim Result As DialogResult

        ' With no active document there is no tab text to show in the prompt, so the command does
        ' nothing.
        If GetManagerActiveDocument(GetDockManager(Me)) Is Nothing Then Return

        Result = BaseCommSettings.ShowMessage("" & GetDockControlTabText(GetManagerActiveDocument(GetDockManager(Me))) & "", "", System.Windows.Forms.MessageBoxButtons.YesNoCancel, MessageBoxIcon.None)

        If Result = DialogResult.Cancel Then Return

        ' Cancel returned above and No falls through, so only Yes exports the document and closes
        ' its tab.
        If Result = DialogResult.Yes Then
            ' Any exception here is reported. If the export throws, the removal is skipped and
            ' the document stays open.
            Try
                Call ExportSentence(GetDockControlTabText(GetManagerActiveDocument(GetDockManager(Me))))
                Call RemoveDockControl(GetManagerActiveDocument(GetDockManager(Me)))
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Function FindDocumentPathByName(ByVal e As String) As String
        Dim sVarNameExt As String
        Dim sIndex As Integer
        Dim MyControls() As DockControl
        Dim MyDocument As TD.SandDock.TabbedDocument

        ' Only the MidText prefix (start 1, length 3) is compared. The record queue is not cleared
        ' here, so names queued by earlier calls also count as taken.
        sVarNameExt = MidText(e, 1, 3)
        MyControls = CType(GetManagerDockControls(GetDockManager(Me), TD.SandDock.DockSituation.Document), DockControl())
        For Each MyDocument In MyControls
            If MidText(GetDockControlTabText(MyDocument), 1, 3) = sVarNameExt Then
                Call AddToList(AisInstrumentData.BridgeUtilities.RecordQueue, GetDockControlTabText(MyDocument))
            End If
        Next

        ' With "Doc1" and "Doc2" queued, e = "Doc" yields "Doc3". If all 9999 suffixes are taken,
        ' the loop runs out and "Doc9999" is returned.
        For sIndex = 1 To 9999
            sVarNameExt = e & sIndex.ToString
            If Not ListContains(AisInstrumentData.BridgeUtilities.RecordQueue, sVarNameExt) Then Exit For
        Next

        Return sVarNameExt
    End Function

#End Region

End Class
