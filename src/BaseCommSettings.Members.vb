' Members of the communication settings document that no piece of the first commit holds, written
' from their callers in BaseCommSettings.vb and BaseCommSettings.ResetAndGridValidation.vb.
Imports TD.SandDock

Partial Public Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    ' The generic communication settings row (flow control) the document shows.
    Private genericSettingsRow As dsSettings.dtGenericCommSettingsRow

    Private Shared Sub LoadGridData(ByVal grid As DataGridView, ByVal table As Object)
        grid.DataSource = table
    End Sub

    ''' <summary>Closes the ports still open before the port list is made again.</summary>
    Private Shared Sub PrepareReset()
        For Each port As IO.Ports.SerialPort In BridgeUtilities.PortCollection
            If port.IsOpen Then port.Close()
        Next
    End Sub

    ''' <summary>
    ''' Deletes the settings file and empties the given table, so both are built again from the
    ''' defaults.
    ''' </summary>
    Private Shared Sub RestoreSettingsFile(ByVal table As Object)
        BridgeUtilities.DeleteFile(BridgeUtilities.AppDataDirectory.FullName & ResourceStrings.StringTable.GetString(27524))
        BridgeUtilities.ClearTableRows(table)
    End Sub

    Private Shared Sub ReloadSettings()
        BridgeUtilities.LoadCommSettings()
    End Sub

    Private Sub UpdateSettingsView()
        OnLoadSettings(Me, EventArgs.Empty)
    End Sub

    Private Shared Function GetForms() As FormCollection
        Return Application.OpenForms
    End Function

    Private Shared Function GetMainForm(ByVal forms As FormCollection) As frmMain
        Return forms.OfType(Of frmMain)().FirstOrDefault()
    End Function

    Private Shared Function GetDockManager(ByVal mainForm As frmMain) As SandDockManager
        Return mainForm.SandDockManager1
    End Function

    Private Shared Function GetDockControls(ByVal manager As SandDockManager) As DockControl()
        Return manager.GetDockControls()
    End Function

    Private Shared Function GetAddressText(ByVal value As Object) As String
        Return CStr(value)
    End Function

    Private Shared Function GetPortText(ByVal value As Object) As String
        Return CStr(value)
    End Function

    Private Shared Function IsValidPort(ByVal text As String) As Boolean
        Dim port As Integer
        Return Integer.TryParse(text, port) AndAlso port >= Net.IPEndPoint.MinPort AndAlso port <= Net.IPEndPoint.MaxPort
    End Function

    Private Shared Sub ReportDataError(ByVal e As DataGridViewDataErrorEventArgs)
        MessageBox.Show(e.Exception.Message)
    End Sub

    Private Shared Sub SuppressDataError(ByVal e As DataGridViewDataErrorEventArgs)
        e.ThrowException = False
    End Sub

End Class
