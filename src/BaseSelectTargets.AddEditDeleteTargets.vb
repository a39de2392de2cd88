' Handles the targets grid, where the user adds, edits and deletes class A and class B vessel
' targets. Editing and adding both build a late-bound vessel object and run the same steps in
' order: set LoadFromXML to the application directory, set LoadVesselFromFile to a key, copy that
' property into EditVessel, then call RegisterXmlEvents. Deleting marks one row of
' BridgeUtilities.TargetsTable and then calls WriteTargetsFile. Adding and deleting both finish
' with RefreshTargets. Each step that succeeds sets _initialized to True.
Imports AisInstrumentData
Imports TD.SandDock

Partial Public Class BaseSelectTargets
    Inherits UserTabbedDocument

    ''' <summary>
    ''' Reads SelectedRows(0) before checking anything, so a row must be selected when this is
    ''' called.
    ''' </summary>
    Private Sub SetVesselFromGrid(ByVal grid As DataGridView)
        Dim mmsi As String
        Dim cellMmsi As String
        Dim currentVessel As Object

        Me._selectedRowIndex = grid.SelectedRows(0).Index
        cellMmsi = CStr(grid.CurrentRow.Cells(1).Value)
        ' Column 1 holds the IMO number (the key rows are kept under) and column 2 the class
        ' marker, which selects the vessel type below.
        Me._currentTarget = CStr(grid.CurrentRow.Cells(2).Value)
        mmsi = cellMmsi

        ' The marker is compared with the same two string-table entries that RefreshTargets uses
        ' to filter rows. Any other marker shows an error and returns before the object is loaded,
        ' so _initialized keeps its value.
        Select Case Me._currentTarget
            Case ResourceStrings.StringTable.GetString(5092)
                currentVessel = New AIS_ClassA_Vessel(mmsi, My.Resources.QuestionValue, My.Resources.QuestionValue)
            Case ResourceStrings.StringTable.GetString(10718)
                currentVessel = New AIS_ClassB_Vessel(mmsi, My.Resources.QuestionValue, My.Resources.QuestionValue)
            Case Else
                MessageBox.Show(My.Resources.UnknownVesselType & Me._currentTarget & My.Resources.UnknownTypeSuffix, My.Resources.UnknownTypeTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
        End Select

        Try
            ' The directory is set before the key because loading by key comes after it.
            ' EditVessel gets the value read back from LoadVesselFromFile. Any exception in these
            ' steps is shown to the user and leaves _initialized unchanged.
            currentVessel.LoadFromXML = My.Application.Info.DirectoryPath
            currentVessel.LoadVesselFromFile = mmsi
            currentVessel.EditVessel = currentVessel.LoadVesselFromFile
            currentVessel.RegisterXmlEvents()
            Me._initialized = True
        Catch ex As Exception
            MessageBox.Show(My.Resources.GenericError & vbNewLine & ex.Message, My.Resources.GenericErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub OnDeleteClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DeleteMatchingTargets()
    End Sub

    Private Sub DeleteMatchingTargets()
        ' Only Yes goes on, so No and Cancel both leave the table untouched.
        If (MessageBox.Show(My.Resources.DeleteItems, My.Resources.Question, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes) Then
            Dim grid As DataGridView = CType(Me.dgvTargets, DataGridView)
            Dim mmsi As String = ""

            If grid.SelectedRows.Count <> 0 Then
                If Me.dgvTargets.Rows.Count > 0 Then
                    mmsi = CStr(grid.CurrentRow.Cells(1).Value)

                    Try
                        ' Matches column 1 of the current grid row against tbIMO_No.
                        For Each data As dsTargets.dtTargetRow In BridgeUtilities.TargetsTable.Rows
                            If data.tbIMO_No = mmsi Then
                                Try
                                    ' Only the first matching row is deleted, so duplicate keys
                                    ' leave the rest in place. Leaving the loop right after Delete
                                    ' means the collection is not enumerated again once it has
                                    ' changed.
                                    data.Delete()
                                    Me._initialized = True

                                    Exit For
                                Catch ex As Exception

                                    MessageBox.Show(My.Resources.GenericError & vbNewLine & ex.Message, My.Resources.GenericErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                End Try
                            End If
                        Next
                    Catch ex As Exception
                        MessageBox.Show(My.Resources.GenericError & vbNewLine & ex.Message, My.Resources.GenericErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try

                    ' The file is written and the grid rebuilt even when no row matched or an
                    ' error was shown.
                    WriteTargetsFile()
                    Me.RefreshTargets()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the grid from TargetsTable. Any error in the first binding is swallowed, because
    ''' the DataSource is replaced below anyway.
    ''' </summary>
    Private Sub RefreshTargets()
        Try
            Me.dgvTargets.Rows.Clear()
            Me.dgvTargets.DataSource = BridgeUtilities.TargetsTable
        Catch ex As Exception
        End Try

        Try
            Dim objTmpDataSet As New dsTargets.dtTargetDataTable
            For Each dtRow As dsTargets.dtTargetRow In BridgeUtilities.TargetsTable.Rows
                ' Rows marked deleted are skipped, since reading their values from a DataRow
                ' throws.
                If (dtRow.RowState <> DataRowState.Deleted) Then
                    Dim objTmpRow As DataRow = objTmpDataSet.NewRow
                    If (dtRow.Type = ResourceStrings.StringTable.GetString(5092) Or dtRow.Type = ResourceStrings.StringTable.GetString(10718)) Then
                        ' The values are copied into a separate table with the same schema. The
                        ' grid therefore shows class A and class B targets only,
                        ' without binding to the backup rows.
                        objTmpRow.ItemArray = dtRow.ItemArray
                        objTmpDataSet.Rows.Add(objTmpRow)
                    End If
                End If
            Next

            ' Binding to the copy means that edits made in the grid do not reach TargetsTable.
            Me.dgvTargets.DataSource = objTmpDataSet
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub OnAddClassAClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The "*" marker makes SendTargetMessage create a class A vessel. The file is written and
        ' the grid refreshed even if creating the vessel failed.
        Me._currentTarget = "*"
        Me.SendTargetMessage(Me._currentTarget)
        WriteTargetsFile()

        Me.RefreshTargets()
    End Sub

    Private Sub OnAddClassBClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This handler creates a class B vessel, as OnAddClassAClick creates a class A vessel.
        Me._currentTarget = "#"
        Me.SendTargetMessage(Me._currentTarget)
        WriteTargetsFile()

        Me.RefreshTargets()
    End Sub

    ''' <summary>
    ''' Creates a vessel with an empty key and NewValue, then loads it from the DefaultMmsi
    ''' resource, using the same order of steps as SetVesselFromGrid.
    ''' </summary>
    Private Sub SendTargetMessage(ByVal target As String)
        Dim currentVessel As Object
        Select Case target
            Case "*"
                currentVessel = New AIS_ClassA_Vessel("", My.Resources.QuestionValue, My.Resources.NewValue)
            Case "#"
                currentVessel = New AIS_ClassB_Vessel("", My.Resources.QuestionValue, My.Resources.NewValue)
            ' Any marker other than "*" or "#" shows an error and returns, so nothing is loaded.
            Case Else
                MessageBox.Show(My.Resources.UnknownTargetType & target & My.Resources.UnknownTypeSuffix, My.Resources.UnknownTypeTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
        End Select
        Try
            currentVessel.LoadFromXML = My.Application.Info.DirectoryPath
            currentVessel.LoadVesselFromFile = My.Resources.DefaultMmsi
            currentVessel.EditVessel = currentVessel.LoadVesselFromFile
            currentVessel.RegisterXmlEvents()
            Me._initialized = True
        Catch ex As Exception
            MessageBox.Show(My.Resources.GenericError & vbNewLine & ex.Message, My.Resources.GenericErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
