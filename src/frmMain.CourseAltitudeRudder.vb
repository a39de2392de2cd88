' Keeps the course, altitude and rudder controls of the main form in step with each other. It also
' pushes their values into shared BridgeUtilities fields and into controls inside SandDock
' document tabs. Each up-down control's ValueChanged handler copies its value to the paired track
' bar and stores a property of the sender in BridgeUtilities. It then finds the matching document
' by comparing its Tag with string-table entries. Track-bar Scroll handlers write back to the
' up-downs, which raises ValueChanged again; setting a track bar's Value in code does not raise
' Scroll, so the pair does not loop. Properties are read late-bound through CallByName, with names
' taken from the string table.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Private Members "

#End Region

#Region " Event Handlers Methods "

    ''' <summary>
    ''' Syncs the course track bar, records a sender property in LastLatitude, then updates a field
    ''' in the first matching document tab. CInt rounds, and a value outside the track bar's
    ''' Minimum..Maximum range throws.
    ''' </summary>
    Private Sub ProcessDockControls(ByVal sender As Object, ByVal e As EventArgs) Handles udCourseControl.ValueChanged
        Me.trbCourseControl.Value = CInt(CallByName(sender, ResourceStrings.StringTable.GetString(40736), CallType.Get))
        AisInstrumentData.BridgeUtilities.LastLatitude = CDec(CallByName(sender, ResourceStrings.StringTable.GetString(40750), CallType.Get))
        Dim target As TD.SandDock.DockControl
        For Each dock As TD.SandDock.DockControl In Me.SandDockManager1.GetDockControls()
            ' Only docks shown as documents are considered. Tag is an Object, so this equality is
            ' resolved late-bound.
            If dock.DockSituation = TD.SandDock.DockSituation.Document AndAlso _
                dock.Tag = ResourceStrings.StringTable.GetString(9362) Then
                target = dock
                ' When the nested radio button is checked, the dock is skipped and the search
                ' moves on. Only the first matching dock with the button unchecked gets the text.
                If DirectCast(target.Controls(ResourceStrings.StringTable.GetString(7752)).Controls(ResourceStrings.StringTable.GetString(10724)).Controls(ResourceStrings.StringTable.GetString(16326)), RadioButton).Checked Then
                    target = Nothing
                Else
                    target.Controls(ResourceStrings.StringTable.GetString(7752)).Controls(ResourceStrings.StringTable.GetString(9372)).Text = CStr(DirectCast(sender, NumericUpDown).Value)
                    ' Stops after one dock has been written.
                    Exit Sub
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Scroll is raised only by user movement, so copying the track bar back to the up-down does
    ''' not re-enter this handler.
    ''' </summary>
    Private Sub OnSettingOneChanged(ByVal sender As Object, ByVal e As EventArgs) Handles trbCourseControl.Scroll
        Me.udCourseControl.Value = CDec(CallByName(sender, ResourceStrings.StringTable.GetString(40736), CallType.Get))
    End Sub

    Private Sub OnSettingTwoChanged(ByVal sender As Object, ByVal e As EventArgs) Handles trbRudder.Scroll
        Me.udRudderControl.Value = CDec(CallByName(sender, ResourceStrings.StringTable.GetString(40736), CallType.Get))
    End Sub

    ''' <summary>
    ''' Follows the course handler's pattern for altitude. It writes LastLongitude and updates the
    ''' first matching document tab, with no radio-button check.
    ''' </summary>
    Private Sub UpdateDockState(ByVal sender As Object, ByVal e As EventArgs) Handles udAltitudeControl.ValueChanged
        Me.tbrAltitudeControl.Value = CInt(CallByName(sender, ResourceStrings.StringTable.GetString(40736), CallType.Get))
        AisInstrumentData.BridgeUtilities.LastLongitude = CDec(CallByName(sender, ResourceStrings.StringTable.GetString(40750), CallType.Get))
        For Each dock As TD.SandDock.DockControl In Me.SandDockManager1.GetDockControls()
            If dock.DockSituation = TD.SandDock.DockSituation.Document AndAlso _
                dock.Tag = ResourceStrings.StringTable.GetString(9362) Then
                dock.Controls(ResourceStrings.StringTable.GetString(7752)).Controls(ResourceStrings.StringTable.GetString(9392)).Text = CStr(DirectCast(sender, NumericUpDown).Value)
                Exit Sub
            End If
        Next
    End Sub

    Private Sub OnValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Copies a sender property into the velocity up-down.
        Me.udVelocityControl.Value = CDec(CallByName(sender, ResourceStrings.StringTable.GetString(40736), CallType.Get))
    End Sub

    Private Sub ResetValues(ByVal sender As Object, ByVal e As EventArgs) Handles rbRudderCenter.CheckedChanged
        ' Runs on both check and uncheck; only a checked state zeroes the rudder. If the up-down
        ' is already zero, setting it raises no ValueChanged.
        If CBool(CallByName(sender, ResourceStrings.StringTable.GetString(40810), CallType.Get)) Then
            Me.trbRudder.Value = 0
            Me.udRudderControl.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Stores a sender property in MaxSpeed and keeps the center radio button and the track bar in
    ''' step. It then forwards the rudder value to whichever kind of document tab is active.
    ''' </summary>
    Private Sub ApplyNumericValues(ByVal sender As Object, ByVal e As EventArgs) Handles udRudderControl.ValueChanged
        Dim rudderInput As NumericUpDown
        Dim factor As Integer, angle As Integer
        Dim rudderInput2 As NumericUpDown
        Dim factor2 As Integer, angle2 As Integer

        AisInstrumentData.BridgeUtilities.MaxSpeed = CDec(CallByName(sender, ResourceStrings.StringTable.GetString(40750), CallType.Get))
        If CallByName(sender, ResourceStrings.StringTable.GetString(40736), CallType.Get) = 0 Then
            ' Checking the center button fires ResetValues, which zeroes controls that are already
            ' zero at this point, so no further change follows.
            Me.rbRudderCenter.Checked = True
        Else
            Me.rbRudderCenter.Checked = False
        End If
        Me.trbRudder.Value = CInt(CallByName(sender, ResourceStrings.StringTable.GetString(40736), CallType.Get))

        ' Each Tag test below is independent. Errors inside each block are caught and dropped, so
        ' a missing control does not stop the later blocks.
        If Me.SandDockManager1.ActiveTabbedDocument IsNot Nothing Then
            If Me.SandDockManager1.ActiveTabbedDocument.Tag = ResourceStrings.StringTable.GetString(40618) Then
                Try
                    ' Writes the rudder value as text, with every occurrence of one string-table
                    ' entry replaced by another.
                    Me.SandDockManager1.ActiveTabbedDocument.Controls(ResourceStrings.StringTable.GetString(19838)).Text = Replace(DirectCast(sender, NumericUpDown).Value.ToString(), ResourceStrings.StringTable.GetString(8240), ResourceStrings.StringTable.GetString(8774), 1, -1, CompareMethod.Binary)
                Catch ex As Exception
                End Try
            End If

            If Me.SandDockManager1.ActiveTabbedDocument.Tag = ResourceStrings.StringTable.GetString(39196) Then
                Try
                    Dim panel As Control = Me.SandDockManager1.ActiveTabbedDocument.Controls(ResourceStrings.StringTable.GetString(40828)).Controls(ResourceStrings.StringTable.GetString(40850))
                    If panel IsNot Nothing Then
                        rudderInput = DirectCast(panel.Controls(ResourceStrings.StringTable.GetString(40872)), NumericUpDown)
                        If rudderInput IsNot Nothing Then
                            ' Scales the rudder range onto about ±708. For example, a Maximum of
                            ' 35 gives 708/35 = 20.23, which CInt rounds to 20, so a value of 10
                            ' yields 200. A Maximum of zero throws here and is caught below.
                            factor = CInt(708 / Me.udRudderControl.Maximum)
                            angle = CInt(Me.udRudderControl.Value * factor)
                            ' Results beyond ±708 are set to ±709 before being assigned.
                            If angle > 708 Then
                                angle = 709
                            End If
                            If angle < -708 Then
                                angle = -709
                            End If
                            rudderInput.Value = angle
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If

            If Me.SandDockManager1.ActiveTabbedDocument.Tag = ResourceStrings.StringTable.GetString(9362) Then
                Try
                    Me.SandDockManager1.ActiveTabbedDocument.Controls(ResourceStrings.StringTable.GetString(19838)).Text = Replace(DirectCast(sender, NumericUpDown).Value.ToString(), ResourceStrings.StringTable.GetString(8240), ResourceStrings.StringTable.GetString(8774), 1, -1, CompareMethod.Binary)
                Catch ex As Exception
                End Try
            End If

            If Me.SandDockManager1.ActiveTabbedDocument.Tag = ResourceStrings.StringTable.GetString(7954) Then
                Try
                    Dim panel2 As Control = Me.SandDockManager1.ActiveTabbedDocument.Controls(ResourceStrings.StringTable.GetString(40764)).Controls(ResourceStrings.StringTable.GetString(5258))
                    If panel2 IsNot Nothing Then
                        rudderInput2 = DirectCast(panel2.Controls(ResourceStrings.StringTable.GetString(5500)), NumericUpDown)
                        If rudderInput2 IsNot Nothing Then
                            ' Applies the same scaling and limits as the earlier block to the
                            ' up-down inside this tab's panel.
                            factor2 = CInt(708 / Me.udRudderControl.Maximum)
                            angle2 = CInt(Me.udRudderControl.Value * factor2)
                            If angle2 > 708 Then
                                angle2 = 709
                            End If
                            If angle2 < -708 Then
                                angle2 = -709
                            End If
                            rudderInput2.Value = angle2
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

#End Region

End Class
