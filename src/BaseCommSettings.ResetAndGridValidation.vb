' Handles the events of a settings document with two grids. A confirmed reset closes the other
' document docks, restores the comm settings file, then reloads and rebuilds the serial grid.
' Serial grid edits keep the baud rate in line with one port-type value, and a double-click
' unlocks a row. UDP grid edits are checked as an address or port before the cell can be left.
Imports TD.SandDock

Partial Public Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

#Region "CommSettings"

    Private Sub OnApplyClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoLabel.Click
        ' The default button is No (Button2), so pressing Enter cancels. Any answer other than Yes
        ' leaves every setting untouched.
        If MessageBox.Show(ResourceStrings.StringTable.GetString(14088), ResourceStrings.StringTable.GetString(14268), MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
            Exit Sub
        End If

        ' Docks are closed and the reset is prepared before the Try block, so they stay closed
        ' even if the restore fails.
        CloseDockedControls()
        PrepareReset()

        Try
            RestoreSettingsFile(AisInstrumentData.BridgeUtilities.CommSettingsTable)
            ReloadSettings()
            ClearRows(CommSettingsGrid.Rows)
            LoadGridData(CommSettingsGrid, AisInstrumentData.BridgeUtilities.CommSettingsTable)
        Catch ex As Exception
            ' A failure in the restore, reload or grid rebuild is only shown as a message. The
            ' code still goes on to UpdateSettingsView.
            MessageBox.Show(ex.Message)
        End Try

        UpdateSettingsView()
    End Sub

    ''' <summary>
    ''' Walks the dock controls of the main form's dock manager. It closes each dock shown as a
    ''' document, except one whose caption equals resource string 14336.
    ''' </summary>
    Private Function CloseDockedControls() As Boolean
        Dim docks As DockControl() = CType(GetDockControls(GetDockManager(GetMainForm(GetForms()))), DockControl())

        For Each dock As DockControl In docks
            If dock.DockSituation = DockSituation.Document Then
                If dock.Text <> ResourceStrings.StringTable.GetString(14336) Then
                    dock.Close()
                End If
            End If
        Next
    End Function

    Private Sub OnDataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles UdpGrid.DataError
        ' The error is reported first and then suppressed, so the grid shows no default error
        ' dialog.
        ReportDataError(e)
        SuppressDataError(e)
    End Sub

    ''' <summary>
    ''' Reads the current cell, not the cell named by e. A row index of -1 is the header and is
    ''' ignored.
    ''' </summary>
    Private Sub ApplyPortSettings(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CommSettingsGrid.CellValueChanged
        Dim baudRate As Object
        Try
            Dim rowIndex As Integer = e.RowIndex

            If rowIndex > -1 Then
                If CommSettingsGrid.CurrentCell.Value Is DBNull.Value Then
                    Exit Sub
                End If

                ' Forces the baud column to 115200 when the current cell holds resource string
                ' 14386. The assignment raises CellValueChanged again. On that pass the baud
                ' column already holds 115200, so it is not set again.
                If CommSettingsGrid.CurrentCell.Value = ResourceStrings.StringTable.GetString(14386) And Not CommSettingsGrid.Rows(rowIndex).Cells(ResourceStrings.StringTable.GetString(13150)).Value = 115200 Then
                    CommSettingsGrid.Rows(rowIndex).Cells(ResourceStrings.StringTable.GetString(13150)).Value = 115200
                End If

                If CommSettingsGrid.Rows(rowIndex).Cells(ResourceStrings.StringTable.GetString(14400)).Value Is DBNull.Value Then
                    Exit Sub
                End If

                If CommSettingsGrid.Rows(rowIndex).Cells(ResourceStrings.StringTable.GetString(14400)).Value = ResourceStrings.StringTable.GetString(14386) Then
                    baudRate = CommSettingsGrid.Rows(rowIndex).Cells(ResourceStrings.StringTable.GetString(13150)).Value

                    ' Only the listed standard rates pass. For example, 2400 fails this check, so
                    ' a message is shown and the column 14400 cell is cleared to an empty string.
                    If Not (baudRate = 4800 OrElse baudRate = 9600 OrElse baudRate = 19200 OrElse baudRate = 38400 OrElse baudRate = 57600 OrElse baudRate = 115200 OrElse baudRate = 230400) Then
                        MessageBox.Show(ResourceStrings.StringTable.GetString(14432), ResourceStrings.StringTable.GetString(14852), MessageBoxButtons.OK)
                        CommSettingsGrid.Rows(rowIndex).Cells(ResourceStrings.StringTable.GetString(14400)).Value = ""
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlocks a row only when its column 13568 cell equals resource string 14908. Every cell
    ''' becomes editable and black, and the marker is set to string 14924. A later double-click then
    ''' does nothing while that marker stays.
    ''' </summary>
    Private Sub ToggleRowCells(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CommSettingsGrid.CellDoubleClick
        Dim row As DataGridViewRow

        If e.RowIndex >= 0 Then
            row = CommSettingsGrid.Rows(e.RowIndex)

            If row.Cells(ResourceStrings.StringTable.GetString(13568)).Value = ResourceStrings.StringTable.GetString(14908) Then
                For Each cell As DataGridViewCell In row.Cells
                    cell.ReadOnly = False
                    cell.Style.ForeColor = Color.Black
                Next
                row.Cells(ResourceStrings.StringTable.GetString(13568)).Value = ResourceStrings.StringTable.GetString(14924)
            End If
        End If
    End Sub

#End Region

#Region "UDP"

    Private Sub RefreshTitle()
        ' Rebuilds the UDP grid from the shared UDP settings table.
        LoadGridData(UdpGrid, AisInstrumentData.BridgeUtilities.UdpSettingsTable)
    End Sub

    Private Sub OnCellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CommSettingsGrid.CellFormatting
    End Sub

    Private Sub ValidateCell(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles UdpGrid.CellValidating
        Try
            ' Column 1 holds an address, and columns 2 and 3 hold ports. Other columns are not
            ' checked, and an empty value always passes.
            Select Case e.ColumnIndex
                Case 1
                    If e.FormattedValue = "" Then
                        Exit Sub
                    End If
                    If Not IsValidIpAddress(GetAddressText(e.FormattedValue)) Then
                        If MessageBox.Show(ResourceStrings.StringTable.GetString(14944), ResourceStrings.StringTable.GetString(14998), MessageBoxButtons.OK, MessageBoxIcon.Hand) = DialogResult.OK Then
                            UdpGrid.CurrentCell.Value = ""
                        End If
                        ' Setting Cancel keeps focus in the cell after the value is cleared, so
                        ' the user must enter a valid value.
                        e.Cancel = True
                    End If
                Case 2, 3
                    If e.FormattedValue = "" Then
                        Exit Sub
                    End If
                    If Not IsValidPort(GetPortText(e.FormattedValue)) Then
                        If MessageBox.Show(ResourceStrings.StringTable.GetString(15024), ResourceStrings.StringTable.GetString(14998), MessageBoxButtons.OK, MessageBoxIcon.Hand) = DialogResult.OK Then
                            UdpGrid.CurrentCell.Value = ""
                        End If
                        e.Cancel = True
                    End If
            End Select
        Catch ex As Exception
            ' An exception during the check also keeps the user in the cell.
            e.Cancel = True
        End Try
    End Sub

#End Region

End Class
