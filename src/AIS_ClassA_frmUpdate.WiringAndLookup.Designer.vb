Partial Class AIS_ClassA_frmUpdate
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents chkTTM As System.Windows.Forms.CheckBox
    Friend WithEvents chkTLL As System.Windows.Forms.CheckBox
    Friend WithEvents chkOwnShip As System.Windows.Forms.CheckBox

    ''' <summary>The key of the target the dialog edits: its tab text, empty for a new target.</summary>
    Public Property TargetName As String
        Get
            Return Me.TabText
        End Get
        Set(ByVal value As String)
            Me.TabText = value
            Me.Text = value
        End Set
    End Property

    Private Sub WireHandlers()
        AddHandler Me.Load, AddressOf RefreshTargetInfo
        AddHandler Me.Closing, AddressOf HandleDockControlClosing
        AddHandler btnSave.Click, AddressOf OnLoadCompleted
        AddHandler btnCancel.Click, AddressOf RefreshView
        AddHandler tsClose.Click, AddressOf OnActivatedRefresh
        AddHandler tsDock.Click, AddressOf OpenDockedWindow
        AddHandler tsFloat.Click, Sub(sender As Object, e As EventArgs) Me.OpenFloating()
    End Sub

    ''' <summary>The stored row of a target, or Nothing.</summary>
    Friend Shared Function FindTarget(ByVal key As String) As dsTargets.dtTargetRow
        For Each row As dsTargets.dtTargetRow In AisInstrumentData.BridgeUtilities.TargetsTable.Rows
            If row.RowState <> DataRowState.Deleted AndAlso Not row.IsIDNull() AndAlso row.ID = key Then Return row
        Next
        Return Nothing
    End Function

    Private Sub CloseTab(ByVal document As TD.SandDock.DockControl)
        document.Close()
    End Sub

    Private Function ToErrorMessage(ByVal ex As Exception) As String
        Return ex.Message
    End Function
End Class
