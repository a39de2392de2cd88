' Loads saved communication settings into this tabbed document and lets the user edit the target
' selected in the grid. LoadSettings shows the main form's loading label, seeds the three filter
' lists with blank entries, refreshes the grid, fills the port combo, then copies the first UDP
' and generic settings rows into BridgeUtilities before selecting the stored port.
' EditSelectedTarget passes the grid to SetVesselFromGrid and then refreshes it.
Imports TD.SandDock
Imports AisInstrumentData

Partial Public Class BaseSelectTargets
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' LoadSettings seeds this with ten blank entries, next to sixteen for class A and ten for
    ''' class B.
    ''' </summary>
    Dim _otherFilterList As New ArrayList
    ''' <summary>
    ''' First row of the UDP settings table, kept after LoadSettings reads it.
    ''' </summary>
    Private m_MyUDPsettings As dsSettings.dtUDPsettingsRow
    Private m_MyGenericCommSettings As dsSettings.dtGenericCommSettingsRow

    Private Sub LoadSettings(sender As Object, e As EventArgs)
        My.Forms.frmMain.lblLoading.Show()

        _otherFilterList.Add("")
        _otherFilterList.Add("")
        _otherFilterList.Add("")
        _otherFilterList.Add("")
        _otherFilterList.Add("")
        _otherFilterList.Add("")
        _otherFilterList.Add("")
        _otherFilterList.Add("")
        _otherFilterList.Add("")
        _otherFilterList.Add("")

        _classAFilterList.Add("")
        _classAFilterList.Add("")
        _classAFilterList.Add("")
        _classAFilterList.Add("")
        _classAFilterList.Add("")
        _classAFilterList.Add("")
        _classAFilterList.Add("")
        _classAFilterList.Add("")
        _classAFilterList.Add("")
        _classAFilterList.Add("")
        _classAFilterList.Add("")
        _classAFilterList.Add("")
        _classAFilterList.Add("")
        _classAFilterList.Add("")
        _classAFilterList.Add("")
        _classAFilterList.Add("")

        _classBFilterList.Add("")
        _classBFilterList.Add("")
        _classBFilterList.Add("")
        _classBFilterList.Add("")
        _classBFilterList.Add("")
        _classBFilterList.Add("")
        _classBFilterList.Add("")
        _classBFilterList.Add("")
        _classBFilterList.Add("")
        _classBFilterList.Add("")

        ' Lets the loading label paint before the grid refresh runs.
        Application.DoEvents()
        RefreshTargetsGrid()

        ' A failure while filling the port list is shown in a message box, and loading goes on, so
        ' the UDP and generic settings below are still applied.
        Try
            cmbSelectedPort.Items.Clear()
            BridgeUtilities.FillCommSettingsRows()
            For Each row As DataRow In BridgeUtilities.CommSettingsTable.Rows
                cmbSelectedPort.Items.Add(CType(row, dsSettings.dtCommSettingsRow).PortName)
            Next
            ' The combo field is replaced by whatever cPortComboAddUDP returns.
            cmbSelectedPort = cPortComboAddUDP(cmbSelectedPort)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' Only the first row is read; an empty table leaves the BridgeUtilities values as they
        ' were.
        If BridgeUtilities.UdpSettingsTable.Rows.Count > 0 Then
            m_MyUDPsettings = CType(BridgeUtilities.UdpSettingsTable.Rows(0), dsSettings.dtUDPsettingsRow)
            BridgeUtilities.LastCommand = m_MyUDPsettings.tbIPaddress
            BridgeUtilities.ReceiveBuffer = m_MyUDPsettings.tbLocalPort
            BridgeUtilities.ParityMode = m_MyUDPsettings.tbRemotePort
        End If

        If BridgeUtilities.GenericCommSettingsTable.Rows.Count > 0 Then
            m_MyGenericCommSettings = CType(BridgeUtilities.GenericCommSettingsTable.Rows(0), dsSettings.dtGenericCommSettingsRow)
            ' A stored value that compares equal to Nothing turns flow control off.
            If m_MyGenericCommSettings.chkHandShakingRTS = Nothing Then
                BridgeUtilities.FlowControlEnabled = False
            Else
                BridgeUtilities.FlowControlEnabled = CBool(m_MyGenericCommSettings.chkHandShakingRTS)
            End If
            If m_MyGenericCommSettings.CurrentPortIndex = Nothing Then
                BridgeUtilities.SelectedPortIndex = 0
            Else
                BridgeUtilities.SelectedPortIndex = CInt(m_MyGenericCommSettings.CurrentPortIndex)
            End If
        End If

        ' This is outside the Try, so an index that is not -1 and not below the combo's item count
        ' throws here.
        cmbSelectedPort.SelectedIndex = BridgeUtilities.SelectedPortIndex

        ' Disabling the button stops the main form from starting another load.
        My.Forms.frmMain.btnLoadSettings.Enabled = False
    End Sub

    Private Sub OnEditClick(sender As Object, e As EventArgs)
        EditSelectedTarget()
    End Sub

    Private Sub EditSelectedTarget()
        Dim dgv As DataGridView = dgvTargets
        ' An empty grid means there is nothing to edit and no refresh.
        If dgv.Rows.Count = 0 Then
            Return
        End If
        SetVesselFromGrid(dgv)
        Application.DoEvents()
        RefreshTargetsGrid()
    End Sub
End Class
