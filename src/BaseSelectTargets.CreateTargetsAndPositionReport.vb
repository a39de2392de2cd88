Imports System
Imports System.Windows.Forms
Imports System.Data.SqlTypes
Imports System.Text
Imports AisInstrumentData

Partial Public Class BaseSelectTargets
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub OnCreateTargetsClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        _changedCount = 0
        _skippedCount = 0
        _classBRecordCount = 0
        _extendedRecordCount = 0
        _errorCount = 0
        _rowIndex = 0

        My.Forms.frmMain.ssStatus.Text = ResourceStrings.StringTable.GetString(24294)

        ' Copies each grid tick into every backup row whose vessel name matches column 3, so
        ' targets that share a name all take the tick of the last matching grid row.
        For Each dr As DataGridViewRow In dgvTargets.Rows
            For Each drt As dsTargets.dtTargetRow In BridgeUtilities.TargetsTable.Rows
                If drt.tbName = dr.Cells(3).Value Then
                    drt.chkSelect = CBool(dr.Cells(0).Value)
                    drt.EndEdit()
                End If
            Next
        Next

        WriteTargetsFile()

        My.Forms.frmMain.ssStatus.Text = ResourceStrings.StringTable.GetString(8610) & cmbSelectedPort.Text & ResourceStrings.StringTable.GetString(8640)
        Application.DoEvents()

        ' Only this named set skips preparation and writes under id 9999. Any other set aborts
        ' here when preparation fails, before any target is built or a summary is shown.
        If Not cmbSelectedPort.Text.StartsWith(ResourceStrings.StringTable.GetString(8230)) Then
            If PrepareTargets(TargetId, ResourceStrings.StringTable.GetString(7988)) = False Then
                Exit Sub
            End If
        Else
            TargetId = 9999
        End If

        My.Forms.frmMain.ssStatus.Text = ""

        If BridgeUtilities.CheckStartupRegistration() Then
            _rowLimit = 999999
        Else
            _rowLimit = 10
        End If

        ' The limit counts ticked targets only. On the first one past it the form closes without
        ' FinishTargets or the summary, although earlier targets were already written.
        For Each drTarget As dsTargets.dtTargetRow In BridgeUtilities.TargetsTable.Rows
            If drTarget.chkSelect Then
                _rowIndex = _rowIndex + 1

                If _rowIndex > _rowLimit Then
                    MessageBox.Show(ResourceStrings.StringTable.GetString(24326), ResourceStrings.StringTable.GetString(24508), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    btnCreateTargets.Enabled = False
                    My.Forms.frmMain.btnStart.Enabled = False
                    Me.Close()
                    Exit Sub
                End If

                ' The start position is stored and accepted before any message is built, so every
                ' report below uses it.
                Dim position As BridgeUtilities.DecimalPair = CType(SetInitialPosition(), BridgeUtilities.DecimalPair)
                drTarget.Latitude = position.FirstValue
                drTarget.Longitude = position.SecondValue
                drTarget.AcceptChanges()

                _currentTarget = drTarget.Type

                ' A transponder matching neither class string produces no messages but still
                ' counts toward the limit.
                Select Case _currentTarget
                    Case ResourceStrings.StringTable.GetString(5092)
                        If drTarget.chkMsg1Xmit Then
                            BuildAisMessage(drTarget)
                        End If
                        If drTarget.chkMsg5Xmit Then
                            FillVoyageData(drTarget)
                        End If
                    Case ResourceStrings.StringTable.GetString(10718)
                        If drTarget.chkMsg18Xmit Then
                            FillClassBPosition(drTarget)
                        End If
                        If drTarget.chkMsg19Xmit Then
                            FillExtendedClassBPosition(drTarget)
                        End If
                        If drTarget.chkMsg24Xmit Then
                            BuildType24Message(drTarget)
                        End If
                End Select
            End If
        Next

        Application.DoEvents()

        My.Forms.frmMain.ssStatus.Text = ""

        FinishTargets(TargetId, ResourceStrings.StringTable.GetString(7988))

        MessageBox.Show(ResourceStrings.StringTable.GetString(24564) & _changedCount & ResourceStrings.StringTable.GetString(24590) & _skippedCount & ResourceStrings.StringTable.GetString(24640) & _classBRecordCount & ResourceStrings.StringTable.GetString(24692) & _extendedRecordCount & ResourceStrings.StringTable.GetString(24744) & _errorCount & ResourceStrings.StringTable.GetString(24796), ResourceStrings.StringTable.GetString(24820))

    End Sub

    Private Sub BuildAisMessage(ByVal drt As dsTargets.dtTargetRow)

        Dim dLatitude As Decimal
        Dim dLongitude As Decimal
        Dim sAIS1 As String
        Dim sHeader As String
        Dim AISMessage As String
        Dim irot As Integer

        _changedCount = _changedCount + 1

        Dim r1 As New clsBinaryAISMessage.aismsg_1

        r1.msgid = 1 'AIS MESSAGE 1,2,3.
        r1.repeat = 0
        r1.userid = CUInt(Val(drt.tbMMSI))
        r1.nav_status = CByte(Val(drt.cmbNavStatus))

        'Turnrate to AIS coding.
        'Calculation is: ROTAIS = 4.733 * SQRT(ROT)
        If CBool(drt.chkNoTI) Then
            r1.rot = 128
        Else
            ' For example, a rate of 10 gives 4.733 * 3.162 = 14.97, sent as 15. A rate of -10
            ' gives 15, stored as (15 Xor 255) + 1 = 241, the two's complement of -15.
            irot = drt.tbROT
            If irot >= 0 Then
                irot = drt.tbROT
                r1.rot = CByte(4.733 * Math.Sqrt(irot))
            Else
                irot = drt.tbROT * -1
                irot = 4.733 * Math.Sqrt(irot)
                r1.rot = CByte((CByte(irot) Xor 255) + 1)
            End If
        End If

        'speed is sent in 1/10 kts
        If Val(drt.tbSOG) < 0 Or drt.tbSOG = "" Then
            r1.sog = 0
        Else
            ' For example, 12.3 knots becomes 123. Values above 102.2 knots are capped at 1023.
            r1.sog = CUShort(CShort(drt.tbSOG * 10))
            If r1.sog >= 1023 Then
                r1.sog = 1023
            End If
        End If

        ' These overrides run after the computed value, so plus or minus 709 map to 127 and 129.
        ' The repeated NoRateOfTurn check comes last, so 128 wins over them.
        If drt.tbROT = 709 Then
            r1.rot = 127
        End If

        If drt.tbROT = -709 Then
            r1.rot = 129
        End If

        If CBool(drt.chkNoTI) Then
            r1.rot = 128
        End If

        r1.pos_acc = CByte(Val(drt.cmbPositionAccuracy))

        dLatitude = drt.Latitude
        dLongitude = drt.Longitude
        r1.longitude = dLongitude * 10000
        r1.latitude = dLatitude * 10000

        'course is sent in 1/10 degree, 0-3599
        If drt.tbCOG = "" Then
            ' An empty course is replaced with the default and written back to the row before
            ' scaling. For example, 123.4 becomes 1234.
            drt.tbCOG = ResourceStrings.StringTable.GetString(8184)
        End If
        r1.cog = CShort(drt.tbCOG * 10)

        'trueheading is sent without decimals, 0 - 359,  511 = "no data avail."
        r1.trueheading = CShort(Val(drt.tbHDG))

        'utc_sec is UTC second when data was generated.
        r1.utc_sec = CByte(Date.UtcNow.Second)

        ' Stored value 2 is sent as 0, 1 as 2, and anything else as 1.
        If drt.chkSpecManInd = 2 Then
            r1.regional = 0
        ElseIf drt.chkSpecManInd = 1 Then
            r1.regional = 2
        Else
            r1.regional = 1
        End If

        r1.spare = 0

        If drt.chkRAIM Then
            r1.raim = 1
        Else
            r1.raim = 0
        End If

        r1.sync_state = 0 'UTC SYNC when data comes to Antenna
        r1.slot_timeout = 1
        r1.sub_message = &H1034

        sAIS1 = New clsBinaryAISMessage().PutMessage(r1)

        ' The sentence header depends on own vessel or other vessel. Two fixed parts go before the
        ' payload and a fixed tail goes after it.
        If drt.chkOwnShip Then
            sHeader = ResourceStrings.StringTable.GetString(8650)
        Else
            sHeader = ResourceStrings.StringTable.GetString(8666)
        End If

        Dim Messageout As New StringBuilder

        Messageout.Append(sHeader)
        Messageout.Append(ResourceStrings.StringTable.GetString(8682))
        Messageout.Append(ResourceStrings.StringTable.GetString(8696))
        Messageout.Append(sAIS1)
        Messageout.Append(ResourceStrings.StringTable.GetString(8706))

        AISMessage = Messageout.ToString

        BridgeUtilities.RunPortLoop(Nothing, TargetId, AISMessage, True)

    End Sub

End Class
