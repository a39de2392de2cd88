Option Strict On
Option Explicit On 
Option Infer Off

Imports TD.SandDock

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private nWholeCount As Long

    Private Sub OnSandDockClosing1(ByVal e As Object, ByVal o As TD.SandDock.DockControlClosingEventArgs)
    End Sub

    Private Sub HideFloatingDockControls(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim dcControl As TD.SandDock.DockControl
        Dim dcContentList As TD.SandDock.DockControl()

        dcContentList = CType(sandDockManager.GetDockControls(), TD.SandDock.DockControl())

        For Each dcControl In dcContentList
            ' Only document tabs close; docked tool windows stay open.
            If dcControl.DockSituation = DockSituation.Document Then
                dcControl.Close()
            End If
        Next dcControl

    End Sub

    Private Sub OnSandDockClosing2(ByVal e As Object, ByVal o As TD.SandDock.DockControlClosingEventArgs)
    End Sub

    Private Sub OnSandDockClosing3(ByVal e As Object, ByVal o As TD.SandDock.DockControlClosingEventArgs)
    End Sub

    Private Sub ShowSelectTargetsDialog(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim dialVal As New BaseSelectTargets

        dialVal.Manager = sandDockManager
        dialVal.TabText = "BaseSelectTargets"
        dialVal.Text = dialVal.TabText
        dialVal.Open()
        ssStatus.Text = ""
    End Sub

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

                ' With "A::B::C| hello", i is 8, source is "A", callingFunction is "C|" and text
                ' is "hello", because i + 2 skips the bar and the following space.
                i = InStr(text, "|", CompareMethod.Binary)
                tmpString = Split(Mid(text, 1, i), "::", -1, CompareMethod.Binary)
                If tmpString.Length = 1 Then
                    source = "System"
                    callingFunction = tmpString(0)
                    text = Mid(text, i + 2)
                Else
                    source = tmpString(0)
                    ' A prefix with only two "::" parts throws here, and the empty Catch drops
                    ' that log entry without touching the trace.
                    callingFunction = tmpString(2)
                    text = Mid(text, i + 2)
                End If

                WriteLogEntry(text, source, callingFunction)

            Catch ex As Exception
            End Try
        End If

        f = New Font("Verdana", 9, FontStyle.Regular)

        ' Logging runs before these exits, so the log file still gets lines while the trace is
        ' hidden or paused.
        If dckTraceIO.DockSituation = DockSituation.None Then Exit Sub
        If PauseTraceToolStripMenuItem.Checked Then Exit Sub

        ' The count is of appended sentences, not lines. Past 100, each call trims once before
        ' appending, so it holds at 101.
        If nWholeCount > 100 Then
            position = InStr(txtWindow.Text, "", CompareMethod.Binary)
            txtWindow.Select(0, position)
            txtWindow.SelectedText = ""
            nWholeCount -= 1
            txtWindow.SelectionStart = txtWindow.TextLength
            txtWindow.SelectionLength = 0
            txtWindow.ScrollToCaret()
        End If

        txtWindow.SelectionColor = color
        txtWindow.SelectionFont = f
        txtWindow.AppendText(sentence)
        nWholeCount += 1
        txtWindow.ScrollToCaret()

    End Sub

    Private Sub OnCommandClickA(ByVal sender As Object, ByVal e As System.EventArgs)
        Clipboard.Clear()
        txtWindow.Cut()
    End Sub

    Private Sub OnCommandClickB(ByVal sender As Object, ByVal e As System.EventArgs)
        Clipboard.Clear()
        txtWindow.Copy()
    End Sub

    Private Sub OnCommandClickC(ByVal sender As Object, ByVal e As System.EventArgs)
        txtWindow.Paste()
    End Sub

    Private Sub OnCommandClickD(ByVal sender As Object, ByVal e As System.EventArgs)
        txtWindow.SelectAll()
    End Sub

    Private Sub ResetTraceDepth(ByVal sender As Object, ByVal e As System.EventArgs)
        txtWindow.Clear()
        ' Reset with the clear so the trim count matches the empty window.
        nWholeCount = 0
    End Sub
End Class
