' Shows trace messages in the main form's docked trace pane and can also pass each one to the log
' file. WriteToTrace parses a message's prefix for the log, then appends the message in colour and
' keeps about 100 entries in the pane. The entry counter is shared between WriteToTrace and the
' Clear handler. Other handlers run the pane's context menu and close document windows.
Option Strict On
Option Explicit On 
Option Infer Off

Imports TD.SandDock

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts entries appended to the trace pane; WriteToTrace uses it for trimming and the Clear
    ''' handler resets it.
    ''' </summary>
    Private nWholeCount As Long

    Private Sub OnSandDockClosing1(ByVal e As Object, ByVal o As TD.SandDock.DockControlClosingEventArgs)
    End Sub

    ''' <summary>
    ''' Closes only dock controls in the Document situation and leaves other dock windows open.
    ''' </summary>
    Private Sub HideFloatingDockControls(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseAllDocumentsToolStripMenuItem.Click

        Dim dcControl As TD.SandDock.DockControl
        Dim dcContentList As TD.SandDock.DockControl()

        dcContentList = CType(SandDockManager1.GetDockControls(), TD.SandDock.DockControl())

        For Each dcControl In dcContentList
            If dcControl.DockSituation = DockSituation.Document Then
                dcControl.Close()
            End If
        Next dcControl

    End Sub

    Private Sub OnSandDockClosing2(ByVal e As Object, ByVal o As TD.SandDock.DockControlClosingEventArgs)
    End Sub

    Private Sub OnSandDockClosing3(ByVal e As Object, ByVal o As TD.SandDock.DockControlClosingEventArgs)
    End Sub

    ''' <summary>
    ''' Logging happens before the visibility and pause checks, so messages are still logged when
    ''' the pane is hidden or paused.
    ''' </summary>
    Public Sub WriteToTrace(ByVal sentence As String, ByVal color As System.Drawing.Color)

        Dim f As Font
        Dim callingFunction As String
        Dim i As Integer
        Dim tmpString As String()
        Dim position As Integer

        If LogFileToolStripButton.Checked Then
            Try
                Dim text As String = sentence
                Dim source As String = ""
                callingFunction = ""

                i = InStr(text, "|", CompareMethod.Binary)
                ' For "Mod::x::Func| hello", i is 13 and the split gives Mod, x and "Func|".
                ' Source becomes Mod and the text becomes "hello".
                tmpString = Split(Mid(text, 1, i), "::", -1, CompareMethod.Binary)
                ' With no "::", the source is System. A two-part split raises an exception, which
                ' the Catch swallows, so no log entry is written.
                If tmpString.Length = 1 Then
                    source = "System"
                    callingFunction = tmpString(0)
                    text = Mid(text, i + 2)
                Else
                    source = tmpString(0)
                    callingFunction = tmpString(2)
                    text = Mid(text, i + 2)
                End If

                WriteLogEntry(text, source, callingFunction)

            Catch ex As Exception
            End Try
        End If

        f = New Font("Verdana", 9, FontStyle.Regular)

        If wndTraceIO.DockSituation = DockSituation.None Then Exit Sub
        If PauseTraceToolStripMenuItem.Checked Then Exit Sub

        ' Once more than 100 entries exist, leading text is removed and the count is lowered
        ' before the new entry is added.
        If nWholeCount > 100 Then
            position = InStr(rtbTrace.Text, "", CompareMethod.Binary)
            rtbTrace.Select(0, position)
            rtbTrace.SelectedText = ""
            nWholeCount -= 1
            rtbTrace.SelectionStart = rtbTrace.TextLength
            rtbTrace.SelectionLength = 0
            rtbTrace.ScrollToCaret()
        End If

        rtbTrace.SelectionColor = color
        rtbTrace.SelectionFont = f
        rtbTrace.AppendText(sentence)
        nWholeCount += 1
        rtbTrace.ScrollToCaret()

    End Sub

    Private Sub OnCommandClickA(ByVal sender As Object, ByVal e As System.EventArgs) Handles contextTraceMenuItemCut.Click
        Clipboard.Clear()
        rtbTrace.Cut()
    End Sub

    Private Sub OnCommandClickB(ByVal sender As Object, ByVal e As System.EventArgs) Handles contextTraceMenuItemCopy.Click
        Clipboard.Clear()
        rtbTrace.Copy()
    End Sub

    Private Sub OnCommandClickC(ByVal sender As Object, ByVal e As System.EventArgs) Handles contextTraceMenuItemPaste.Click
        rtbTrace.Paste()
    End Sub

    Private Sub OnCommandClickD(ByVal sender As Object, ByVal e As System.EventArgs) Handles contextTraceMenuItemSelectAll.Click
        rtbTrace.SelectAll()
    End Sub

    Private Sub ResetTraceDepth(ByVal sender As Object, ByVal e As System.EventArgs) Handles contextTraceMenuItemClear.Click
        ' The counter is reset together with the text so that trimming starts again from an empty
        ' pane.
        rtbTrace.Clear()
        nWholeCount = 0
    End Sub
End Class
