' Keeps the rudder, velocity, course and altitude panels in step with whichever tabbed document is
' active in the dock manager. When a document is activated, its Tag decides which control groups
' are enabled and which child controls' text is read into the spinners and track bars. A change to
' udVelocityControl updates the velocity track bar and BridgeUtilities.TotalDistance, then writes
' the value back into the active document. Scrolling the track bar feeds the spinner, so these two
' handlers drive each other. Child controls and properties are all found by names looked up
' through Localization.ColumnNames.GetString.
Imports ModbusConnection
Imports AISTargetsCreator.ComSettings
Imports AISTargetsCreator.modDeclare

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every dock-control activation and does nothing when no tabbed document is active.
    ''' All four groups are enabled first, and then each Tag test may disable some of them. The
    ''' tests have no Else, so if a Tag matched several looked-up strings, the last matching branch
    ''' would set the final Enabled states.
    ''' </summary>
    Private Sub UpdateControlStates2(ByVal sender As Object, ByVal e As System.EventArgs) Handles SandDockManager1.DockControlActivated
        Dim s As TD.SandDock.DockControl

        If SandDockManager1.ActiveTabbedDocument IsNot Nothing Then
            grpRudderControl.Enabled = True
            grpVelocityControl.Enabled = True
            grpCourseControl.Enabled = True
            grpAltitudeControl.Enabled = True
            s = CType(SandDockManager1.ActiveTabbedDocument, TD.SandDock.DockControl)

            If s.Tag = Localization.ColumnNames.GetString(9362) Then
                ' Replace swaps one looked-up substring for another before Val parses the text.
                ' Val reads only the leading number and gives 0 for text it can't read, so "12abc"
                ' gives 12. A value outside a spinner's range throws, and this branch is outside
                ' any Try, so the exception leaves the handler.
                udVelocityControl.Value = Val(Replace(s.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(17848)).Text, Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)))
                udAltitudeControl.Value = Val(Replace(s.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(9392)).Text, Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)))
                ' Course text goes to Val directly, without the Replace applied to velocity and
                ' altitude.
                udCourseControl.Value = Val(s.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(9372)).Text)
                udRudderControl.Value = Val(s.Controls(Localization.ColumnNames.GetString(19838)).Text)
            End If

            If s.Tag = Localization.ColumnNames.GetString(40618) Then
                Try
                    ' CDec then CInt rounds to the nearest integer with ties to even, so 12.5
                    ' gives 12 and 13.5 gives 14. A failure at any step skips the remaining
                    ' assignments but keeps those already made.
                    trbRudder.Value = CInt(CDec(Val(s.Controls(Localization.ColumnNames.GetString(19838)).Text)))
                    udRudderControl.Value = Val(s.Controls(Localization.ColumnNames.GetString(19838)).Text)
                    grpRudderControl.Enabled = True
                    trbCourseControl.Value = CInt(CDec(Val(s.Controls(Localization.ColumnNames.GetString(9372)).Text)))
                    udCourseControl.Value = Val(s.Controls(Localization.ColumnNames.GetString(9372)).Text)
                    grpCourseControl.Enabled = True
                    tbrAltitudeControl.Value = CInt(CDec(Val(s.Controls(Localization.ColumnNames.GetString(9392)).Text)))
                    grpAltitudeControl.Enabled = True
                Catch ex As Exception
                End Try
            End If

            If s.Tag = Localization.ColumnNames.GetString(17812) Then
                Try
                    grpAltitudeControl.Enabled = True
                    grpRudderControl.Enabled = False
                    grpVelocityControl.Enabled = False
                    grpCourseControl.Enabled = False
                Catch ex As Exception
                End Try
            End If

            If s.Tag = Localization.ColumnNames.GetString(40634) Then
                Try
                    ' The child is found three levels deep. A missing name makes Controls(name)
                    ' return Nothing, so the .Text access throws into the Catch and the group
                    ' states below are not applied.
                    udCourseControl.Value = Val(Replace(s.Controls(Localization.ColumnNames.GetString(7752)).Controls(Localization.ColumnNames.GetString(12078)).Controls(Localization.ColumnNames.GetString(40648)).Text, Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774)))
                    grpRudderControl.Enabled = False
                    grpVelocityControl.Enabled = False
                    grpCourseControl.Enabled = True
                    grpAltitudeControl.Enabled = True
                Catch ex As Exception
                End Try
            End If

            If s.Tag = Localization.ColumnNames.GetString(39196) Then
                udRudderControl.Value = Val(s.Controls(Localization.ColumnNames.GetString(19838)).Text)
                grpRudderControl.Enabled = True
                grpVelocityControl.Enabled = False
                grpCourseControl.Enabled = True
                grpAltitudeControl.Enabled = False
            End If

            ' This branch and the next one disable all four groups.
            If s.Tag = Localization.ColumnNames.GetString(40668) Then
                grpRudderControl.Enabled = False
                grpVelocityControl.Enabled = False
                grpCourseControl.Enabled = False
                grpAltitudeControl.Enabled = False
            End If

            If s.Tag = Localization.ColumnNames.GetString(40686) Then
                grpRudderControl.Enabled = False
                grpVelocityControl.Enabled = False
                grpCourseControl.Enabled = False
                grpAltitudeControl.Enabled = False
            End If

            ' Only the local reference is cleared; the document itself is unaffected.
            s = Nothing
        End If
    End Sub

    Private Sub HandleIgnoredEvent(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Fires on every Value change, including changes made by the other two handlers here.
    ''' Activating a document therefore writes its velocity straight back into the same field.
    ''' </summary>
    Private Sub SyncNumericValueToControl(ByVal sender As Object, ByVal e As System.EventArgs) Handles udVelocityControl.ValueChanged
        ' Both values come from properties of the sender read by looked-up name. CInt rounds for
        ' the track bar, and this step is outside any Try.
        trbVelocityControl.Value = CInt(CallByName(sender, Localization.ColumnNames.GetString(40736), CallType.Get))
        Global.AisInstrumentData.BridgeUtilities.TotalDistance = CDec(CallByName(sender, Localization.ColumnNames.GetString(40750), CallType.Get))

        If SandDockManager1.ActiveTabbedDocument IsNot Nothing Then
            If SandDockManager1.ActiveTabbedDocument.Tag = Localization.ColumnNames.GetString(9362) Then
                Try
                    ' Each level is checked for Nothing, so a missing child simply skips the
                    ' write.
                    Dim s As System.Windows.Forms.Control = SandDockManager1.ActiveTabbedDocument.Controls(Localization.ColumnNames.GetString(7752))
                    If s IsNot Nothing Then
                        Dim x As System.Windows.Forms.Control = s.Controls(Localization.ColumnNames.GetString(17848))
                        If x IsNot Nothing Then
                            x.Text = CStr(CType(sender, System.Windows.Forms.NumericUpDown).Value)
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If

            If SandDockManager1.ActiveTabbedDocument.Tag = Localization.ColumnNames.GetString(40704) Then
                Try
                    ' Only the second lookup is checked. A missing first child throws into the
                    ' Catch.
                    Dim y As System.Windows.Forms.Control = SandDockManager1.ActiveTabbedDocument.Controls(Localization.ColumnNames.GetString(40764)).Controls(Localization.ColumnNames.GetString(10904))
                    If y IsNot Nothing Then
                        Dim z As System.Windows.Forms.Control = y.Controls(Localization.ColumnNames.GetString(17848))
                        If z IsNot Nothing Then
                            ' Enabled decides the direction of the copy. An editable field takes
                            ' the spinner's value, while a disabled field is the source and its
                            ' text is pushed into udVelocityControl. CInt on text rounds, so "12.5" gives
                            ' 12, and non-numeric text throws into the Catch.
                            If z.Enabled Then
                                z.Text = CStr(CType(sender, System.Windows.Forms.NumericUpDown).Value)
                            Else
                                ' Setting Value raises ValueChanged again and re-enters this
                                ' handler. The field is still disabled, so the same value is
                                ' assigned again, and because nothing changes, no further event
                                ' fires.
                                udVelocityControl.Value = CInt(z.Text)
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If

            If SandDockManager1.ActiveTabbedDocument.Tag = Localization.ColumnNames.GetString(40618) Then
                Try
                    ' The spinner's text goes through the same substring swap used when reading
                    ' values in UpdateControlStates2.
                    SandDockManager1.ActiveTabbedDocument.Controls(Localization.ColumnNames.GetString(40796)).Text = Replace(CType(sender, System.Windows.Forms.NumericUpDown).Value.ToString(), Localization.ColumnNames.GetString(8240), Localization.ColumnNames.GetString(8774))
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scroll is raised by mouse or keyboard movement, not by code that sets Value. The assignment
    ''' in SyncNumericValueToControl therefore does not loop back here.
    ''' </summary>
    Private Sub ApplyNumericDefault(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbVelocityControl.Scroll
        ' CDec keeps the fractional part. A value outside udVelocityControl's range throws.
        udVelocityControl.Value = CDec(CallByName(sender, Localization.ColumnNames.GetString(40736), CallType.Get))
    End Sub

End Class
