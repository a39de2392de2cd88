Imports AISTargetsCreator
Imports AisInstrumentData

' The communication settings document as the main window opens it (menu item, under xvfb).
Public Class CommSettingsTests
    ''' <summary>Opens the document; the message its port loop shows under the stand-in (README) is answered.</summary>
    Private Shared Function OpenDocument(ByVal form As frmMain) As BaseCommSettings
        Answering(DialogResult.OK, AddressOf form.CommunicationsSettingsToolStripMenuItem.PerformClick)
        Application.DoEvents()
        Return form.SandDockManager1.GetDockControls().OfType(Of BaseCommSettings)().Single()
    End Function

    ''' <summary>Runs the action while each message box is answered with the given button; returns the boxes.</summary>
    Private Shared Function Answering(ByVal answer As DialogResult, ByVal action As Action) As List(Of Form)
        Dim shown As New List(Of Form)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                       If f.Modal Then
                                           shown.Add(f)
                                           f.DialogResult = answer
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return shown
    End Function

    Private Shared Function SettingsFile() As String
        Return BridgeUtilities.AppDataDirectory.FullName & ResourceStrings.StringTable.GetString(27524)
    End Function

    <Fact>
    Public Sub TheSerialGridListsTheMachinesPorts()
        Dim form = MainWindowTests.StartMainWindow()
        Try
            Dim doc = OpenDocument(form)
            Dim names = doc.CommSettingsGrid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(doc.PortNameColumn.Name).Value))
            Assert.Equal(IO.Ports.SerialPort.GetPortNames(), names)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OkSavesAValidUdpRowAndCloses()
        Dim form = MainWindowTests.StartMainWindow()
        Try
            Dim doc = OpenDocument(form)
            Dim row = doc.UdpGrid.Rows(0)
            row.Cells(doc.IpAddressColumn.Index).Value = "127.0.0.1"
            row.Cells(doc.LocalPortColumn.Index).Value = "10110"
            row.Cells(doc.RemotePortColumn.Index).Value = "10111"
            row.Cells(doc.TtlColumn.Index).Value = "1"
            Answering(DialogResult.OK, AddressOf doc.OkButton.PerformClick)
            Assert.Equal(TD.SandDock.DockSituation.None, doc.DockSituation)
            Dim saved As New dsSettings()
            saved.ReadXml(SettingsFile(), XmlReadMode.ReadSchema)
            Assert.Equal("127.0.0.1", saved.dtUDPsettings(0).tbIPaddress)
            Assert.Equal("10111", saved.dtUDPsettings(0).tbRemotePort)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OkWithAMalformedAddressKeepsTheDocumentOpenAndSavesNothing()
        Dim form = MainWindowTests.StartMainWindow()
        Try
            Dim doc = OpenDocument(form)
            IO.File.Delete(SettingsFile())
            doc.UdpGrid.Rows(0).Cells(doc.IpAddressColumn.Index).Value = "127.0.0.300"
            Answering(DialogResult.OK, AddressOf doc.OkButton.PerformClick)
            Assert.Equal(TD.SandDock.DockSituation.Document, doc.DockSituation)
            Assert.False(IO.File.Exists(SettingsFile()))
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ResetGivesBackTheDefaultRows()
        Dim form = MainWindowTests.StartMainWindow()
        Try
            Dim defaults = CType(BridgeUtilities.UdpSettingsTable, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
            Dim other As New TD.SandDock.UserTabbedDocument() With {.Manager = form.SandDockManager1, .TabText = "Doc1"}
            other.Open()
            Dim doc = OpenDocument(form)
            doc.UdpGrid.Rows(3).Cells(doc.IpAddressColumn.Index).Value = "127.0.0.1"
            Answering(DialogResult.Yes, Sub() doc.InfoLabel.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(doc.InfoLabel, New Object() {EventArgs.Empty}))
            Dim rows = CType(doc.UdpGrid.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
            Assert.Equal(defaults, rows)
            Assert.Equal(TD.SandDock.DockSituation.Document, doc.DockSituation)
            Assert.Equal(TD.SandDock.DockSituation.None, other.DockSituation)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ResetThatCannotRemoveTheSettingsFileSaysSo()
        Dim form = MainWindowTests.StartMainWindow()
        Try
            Dim doc = OpenDocument(form)
            ' The targets manager writes the file on closing, so it is closed first.
            form.SandDockManager1.GetDockControls().OfType(Of BaseSelectTargets)().Single().Close()
            IO.File.Delete(SettingsFile())
            IO.Directory.CreateDirectory(SettingsFile())
            Dim shown = Answering(DialogResult.Yes, Sub() doc.InfoLabel.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(doc.InfoLabel, New Object() {EventArgs.Empty}))
            ' The box's text is held in one of its private fields.
            Assert.Contains(shown, Function(f) f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Any(Function(x) TypeOf x.GetValue(f) Is String AndAlso CStr(x.GetValue(f)).Contains(SettingsFile())))
        Finally
            IO.Directory.Delete(SettingsFile())
            form.Dispose()
        End Try
    End Sub
End Class
