' Routes paste, select-all and cut to whichever text control has focus in the active tabbed
' document, and handles the docking context menu for the dock control held in the shared
' _activeDockControl field. The float, dock, auto-hide and close menu items all act on that one
' field, so it must refer to the right control before any of them is clicked. On form closing, the
' serial ports are shut and every document is closed while its tab text is recorded. The titles
' are then joined into one string and stored as the only row of the state settings table.
Option Strict Off
Option Explicit On

Imports System.IO.Ports
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Paste into the active input control
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub PasteActiveControl()
        ' With no active document there is nothing to act on; if the document has no active
        ' control, each TypeOf test below is False and the call does nothing.
        If Me.SandDockManager1.ActiveTabbedDocument Is Nothing Then Exit Sub

        ' RichTextBox, TextBox and MaskedTextBox are separate subclasses of TextBoxBase, so at
        ' most one of these type tests matches and only one control gets the paste.
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is RichTextBox Then
            Dim rtb As New RichTextBox
            rtb = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, RichTextBox)
            rtb.Paste()
        End If

        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is TextBox Then
            Dim txt As New TextBox
            txt = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, TextBox)
            txt.Paste()
        End If

        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is MaskedTextBox Then
            Dim mtb As New MaskedTextBox
            mtb = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, MaskedTextBox)
            mtb.Paste()
        End If

    End Sub

    ''' <summary>
    ''' Select all text of the active input control
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SelectAllActiveControl()
        If Me.SandDockManager1.ActiveTabbedDocument Is Nothing Then Exit Sub

        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is RichTextBox Then
            Dim rtb As New RichTextBox
            rtb = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, RichTextBox)
            rtb.SelectAll()
        End If

        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is RichTextBox Then
            Dim rtb As New RichTextBox
            rtb = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, RichTextBox)
            rtb.SelectAll()
        End If

        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is TextBox Then
            Dim txt As New TextBox
            txt = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, TextBox)
            txt.SelectAll()
        End If

        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is MaskedTextBox Then
            Dim mtb As New MaskedTextBox
            mtb = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, MaskedTextBox)
            mtb.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Cut the selection of the active input control
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub CutActiveControl()
        If Me.SandDockManager1.ActiveTabbedDocument Is Nothing Then Exit Sub

        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is RichTextBox Then
            Dim rtb As New RichTextBox
            rtb = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, RichTextBox)
            rtb.Cut()
        End If

        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is TextBox Then
            Dim txt As New TextBox
            txt = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, TextBox)
            txt.Cut()
        End If

        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is MaskedTextBox Then
            Dim mtb As New MaskedTextBox
            mtb = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, MaskedTextBox)
            mtb.Cut()
        End If

    End Sub


    ''' <summary>
    ''' Opens the window menu at the position given by the dock control that raised the request.
    ''' </summary>
    Private Sub OnShowContextMenu(ByVal sender As Object, ByVal e As TD.SandDock.ShowControlContextMenuEventArgs) Handles SandDockManager1.ShowControlContextMenu

        Me.cmnuWindow.Show(e.DockControl, e.Position)

    End Sub

    ''' <summary>
    ''' Runs on the Float menu item; no Try surrounds this call, so an exception from OpenFloating
    ''' is not caught here.
    ''' </summary>
    Private Sub OnDocumentActivated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuFloat.Click

        _activeDockControl.OpenFloating()

    End Sub

    ''' <summary>
    ''' Open current doc in a window
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub OpenDocumentInWindow(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuDock.Click

        ' Any exception is caught and ignored, so a failed menu action has no visible effect.
        Try
            '
            If TypeOf _activeDockControl Is TD.SandDock.UserTabbedDocument Then

                ' A user tabbed document is reopened as an activated document rather than docked
                ' as a tool window.
                CType(_activeDockControl, TD.SandDock.UserTabbedDocument).OpenDocument(TD.SandDock.WindowOpenMethod.OnScreenActivate)

            Else
                _activeDockControl.OpenDocked()

            End If
            '
        Catch ex As Exception
            '
        End Try

    End Sub


    ''' <summary>
    ''' Runs on the auto-hide menu item; tabbed documents get the same reopen as the dock handler.
    ''' </summary>
    Private Sub ToggleDocumentFloating(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuAutoHide.Click

        Try
            '
            If TypeOf _activeDockControl Is TD.SandDock.UserTabbedDocument Then

                CType(_activeDockControl, TD.SandDock.UserTabbedDocument).OpenDocument(TD.SandDock.WindowOpenMethod.OnScreenActivate)

            Else
                ' Flips the current Collapsed value, so a second click returns the window to its
                ' earlier state.
                _activeDockControl.Collapsed = Not _activeDockControl.Collapsed
                '
            End If
            '
        Catch ex As Exception
            '
        End Try

    End Sub

    Private Sub CloseDocument(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuClose.Click
        _activeDockControl.Close()
    End Sub

    Private Sub ApplyDockLayout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDockLayout.CheckedChanged

        ' Menu item and toolbar button always show the same localized caption, chosen by the
        ' checked state.
        If Me.mnuDockLayout.Checked Then
            Me.mnuDockLayout.Text = Localization.ColumnNames.GetString(40458)
            Me.tsbDockLayout.Text = Localization.ColumnNames.GetString(40458)
        Else
            Me.mnuDockLayout.Text = Localization.ColumnNames.GetString(38528)
            Me.tsbDockLayout.Text = Localization.ColumnNames.GetString(38528)
        End If

    End Sub

    ''' <summary>
    ''' Ports are closed before documents, communication settings are updated after the documents
    ''' close, and the saved state is written before the final cleanup call.
    ''' </summary>
    Private Sub SaveStateOnClose(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim Computer() As String
        Dim i As Integer
        Dim sb As System.Text.StringBuilder
        Dim sFile As String
        Dim OP As dsSettings.dtStateSettingsRow
        Dim strPrint As String
        Dim spNORREVOSerialBuoy As SerialPort
        Dim DockControls() As TD.SandDock.DockControl
        Dim tabDoc As TD.SandDock.TabbedDocument
        Dim j As Integer

        AisInstrumentData.BridgeUtilities.PortOpenFlag = True
        Me.tsbConnect.Checked = False
        InitializeExternalHelper()
        ' Lets pending window messages from the unchecked connect button and the helper call run
        ' before the ports are closed.
        Application.DoEvents()

        Try
            '
            For Each spNORREVOSerialBuoy In AisInstrumentData.BridgeUtilities.PortCollection
                If spNORREVOSerialBuoy.IsOpen Then
                    ' Zero timeouts and emptied buffers make any pending read or write return at
                    ' once and drop unsent data before Close.
                    spNORREVOSerialBuoy.WriteTimeout = 0
                    spNORREVOSerialBuoy.ReadTimeout = 0
                    spNORREVOSerialBuoy.DiscardInBuffer()
                    spNORREVOSerialBuoy.DiscardOutBuffer()
                    spNORREVOSerialBuoy.Close()
                End If
            Next
        Catch ex As Exception
        End Try

        ' Holds up to 128 titles (indexes 0 to 127); documents beyond that are still closed but
        ' their titles are not kept.
        ReDim Computer(127)
        ' Starting at -1 leaves i on the last filled index; with no open documents it stays -1 and
        ' the join loop below runs zero times, giving an empty string.
        i = -1
        DockControls = Me.SandDockManager1.GetDockControls(TD.SandDock.DockSituation.Document)
        For Each tabDoc In DockControls
            i += 1
            If i < 128 Then
                Computer(i) = tabDoc.TabText
            End If
            tabDoc.Close()
        Next

        Application.DoEvents()
        UpdateCommSettingsOnClose()

        sb = New System.Text.StringBuilder
        ' The separator goes only between items: with titles A, B, C, i is 2 and the result is A,
        ' sep, B, sep, C with nothing trailing.
        For j = 0 To i
            sb.Append(Computer(j))
            If j < i Then
                sb.Append(Localization.ColumnNames.GetString(40478))
            End If
        Next
        sFile = sb.ToString()

        ' Clearing first leaves exactly one row holding the list of documents to restore.
        AisInstrumentData.BridgeUtilities.StateSettingsTable.Clear()
        OP = CType(AisInstrumentData.BridgeUtilities.StateSettingsTable.NewRow(), dsSettings.dtStateSettingsRow)
        OP.strAppsToRestore = sFile
        AisInstrumentData.BridgeUtilities.StateSettingsTable.Rows.Add(OP)
        RunExternalCleanup()
    End Sub

End Class
