Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' The general-settings row the start position and range are read from (set by
    ''' LoadVesselSettings).
    ''' </summary>
    Private ClassBVesselGeneralSettingsRow As dsSettings.dtGeneralSettingsRow

#Region " Targets manager join "
    ' The targets manager reaches a vessel document late bound (BaseSelectTargets.AddEditDeleteTargets.vb):
    ' LoadFromXML = program folder, LoadVesselFromFile = target key, EditVessel = that key,
    ' then RegisterXmlEvents(). The constructor has already loaded the target's row.

    ''' <summary>The program folder the manager passes; nothing else reads it.</summary>
    Public Property LoadFromXML As String

    ''' <summary>The key of the target the manager opened this document for.</summary>
    Public Property LoadVesselFromFile As String

    ''' <summary>
    ''' Given the key of the target this document shows (an existing target), opens the update
    ''' dialog for it as well; a new target (no row loaded) has only the document.
    ''' </summary>
    Public WriteOnly Property EditVessel As String
        Set(value As String)
            If Me.Text <> "" AndAlso Me.Text = value Then
                Dim dialog As New AIS_ClassB_frmUpdate()
                dialog.TabText = value
                dialog.Manager = frmMain.SandDockManager1
                dialog.Open()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Opens the document in the main window and lists the GPS documents it can link to.
    ''' </summary>
    Public Sub RegisterXmlEvents()
        Me.Manager = frmMain.SandDockManager1
        Me.Open()
        RefreshDockControls()
    End Sub
#End Region

End Class
