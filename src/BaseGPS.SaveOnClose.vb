' Decides what happens when the GPS tab closes: depending on the general settings, it stops the
' GPS timer, stores the item count under the tab's text and saves the GPS rows, either always or
' after asking the user.
Imports System.Web
Imports System.Threading

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument


    Private Sub OnDockControlClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs)

        If CBool(m_GeneralSettingsRow.rbSaveAlways) Then
            Me._isStopped = True
            Me.timerGPS.Stop()
            SetSettingValue(Me._itemCount, Me.TabText)
            SaveGpsRowsFromControls()
        End If

        If CBool(m_GeneralSettingsRow.rbSaveAsk) = False Then
            Exit Sub
        End If

        Dim results As DialogResult = MessageBox.Show("Do you want to save changes in " & Me.TabText, "Save Changes", MessageBoxButtons.YesNoCancel)

        If results = System.Windows.Forms.DialogResult.Cancel Then
            ' Cancelling the event keeps the tab open, so nothing is stopped or stored.
            e.Cancel = True
            Exit Sub
        Else
            If results = System.Windows.Forms.DialogResult.Yes Then

                Me._isStopped = True
                Me.timerGPS.Stop()
                SetSettingValue(Me._itemCount, Me.TabText)
                SaveGpsRowsFromControls()

            ElseIf results = System.Windows.Forms.DialogResult.No Then
                ' Declining still stops the timer and stores the item count, but leaves the GPS
                ' rows unsaved.
                Me._isStopped = True
                Me.timerGPS.Stop()
                SetSettingValue(Me._itemCount, Me.TabText)
            End If
        End If

    End Sub

End Class
