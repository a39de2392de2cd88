Imports System.Net
Imports AISTargetsCreator
Imports AisInstrumentData
Imports ResourceStrings

' The targets manager (BaseSelectTargets) as the program opens it: the main window (its default
' instance, as MyApplication shows it) opens the manager at start; buttons are clicked and message
' boxes answered as a user would.
Public Class TargetsManagerTests
    Private Shared ReadOnly Property Targets As dsTargets.dtTargetDataTable
        Get
            Return CType(BridgeUtilities.TargetsTable, dsTargets.dtTargetDataTable)
        End Get
    End Property

    Private Shared Sub Pump()
        For i = 1 To 20 : Application.DoEvents() : Threading.Thread.Sleep(10) : Next
    End Sub

    ''' <summary>The settings and targets files in a fresh folder; the targets table emptied.</summary>
    Private Shared Function NewFolder() As String
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "aistc-" & Guid.NewGuid().ToString("N"))
        BridgeUtilities.AppDataDirectory = IO.Directory.CreateDirectory(folder)
        Targets.Clear()
        Return folder
    End Function

    ''' <summary>Starts the main window; returns the targets manager it opened.</summary>
    Private Shared Function Start() As BaseSelectTargets
        Dim main = Global.AISTargetsCreator.My.MyProject.Forms.frmMain
        main.Show()
        Pump()
        For Each f In Application.OpenForms.OfType(Of frmSplash)().ToList()
            f.Close()
        Next
        Return main.dcSelectTargets
    End Function

    Private Shared Sub Finish()
        Global.AISTargetsCreator.My.MyProject.Forms.frmMain.Dispose()
        If _answerer IsNot Nothing Then _answerer.Dispose()
    End Sub

    Private Shared _answerer As Timer

    ' Answers every message box while it is up: Yes where offered, else OK; returns their captions.
    Private Shared Function AnswerBoxes() As List(Of String)
        Dim captions As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        _answerer = t
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.OfType(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                   captions.Add(f.Text)
                                   f.Controls.OfType(Of Button)().First(Function(x) x.Text = "Yes" OrElse x.Text = "OK").PerformClick()
                               Next
                           End Sub
        t.Start()
        Return captions
    End Function

    ' A target with every column the manager reads set, ticked, all its messages chosen.
    Private Shared Function AddTarget(t As dsTargets.dtTargetDataTable, mmsi As String, name As String, classB As Boolean) As dsTargets.dtTargetRow
        Dim r = t.NewdtTargetRow()
        For Each c As DataColumn In t.Columns
            r(c) = If(c.DataType Is GetType(Boolean), CObj(True), If(c.DataType Is GetType(String), CObj("0"), CObj(0)))
        Next
        r.chkOwnShip = False : r.chkSpecManInd = False : r.chkNoTI = "False" : r.tbVendorId = "" : r.dtpETA = ""
        r.Type = StringTable.GetString(If(classB, 10718, 5092))
        r.ID = mmsi : r.tbMMSI = mmsi : r.tbIMO_No = mmsi : r.tbName = name : r.ShipType = "70" : r.tbSOG = "12.5" : r.tbCOG = "45"
        t.AdddtTargetRow(r)
        Return r
    End Function

    ' UDP settings row 0 to a listener on 127.0.0.1, the start area set, the UDP entry chosen as a
    ' user chooses it in the port list.
    Private Shared Function ChooseUdp(doc As BaseSelectTargets) As Sockets.UdpClient
        Dim listener As New Sockets.UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
        listener.Client.ReceiveTimeout = 2000
        Dim udp = CType(CType(BridgeUtilities.UdpSettingsTable, DataTable).Rows(0), dsSettings.dtUDPsettingsRow)
        udp.tbIPaddress = "127.0.0.1"
        udp.tbRemotePort = CType(listener.Client.LocalEndPoint, IPEndPoint).Port.ToString()
        Dim general = CType(CType(BridgeUtilities.GeneralSettingsTable, DataTable).Rows(0), dsSettings.dtGeneralSettingsRow)
        general.tbInitLatPos = "3300" : general.tbInitLonPos = "600" : general.udInitRange = "10"
        doc.cmbSelectedPort.SelectedItem = doc.cmbSelectedPort.Items.Cast(Of String)().First(Function(i) i.StartsWith(StringTable.GetString(8230)))
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(doc.cmbSelectedPort, New Object() {EventArgs.Empty})
        Return listener
    End Function

    Private Shared Function Received(listener As Sockets.UdpClient) As List(Of String)
        Dim all As New List(Of String)
        Try
            Do
                Dim from As New IPEndPoint(IPAddress.Any, 0)
                all.Add(Text.Encoding.ASCII.GetString(listener.Receive(from)))
            Loop
        Catch ex As Sockets.SocketException
        End Try
        listener.Close()
        Return all
    End Function

    ' The payload of a sentence: what follows the program's sentence start it begins with (a single
    ' sentence, either part of a two-part one, or the type 24 start).
    Private Shared Function Payload(sentence As String, chars As Integer) As String
        Dim h = StringTable.GetString(8666), a = StringTable.GetString(8696)
        Dim starts As New List(Of String) From {h & StringTable.GetString(8682) & a, "1,"}
        For n = 0 To 9
            starts.Add(h & StringTable.GetString(8734) & Format(n, StringTable.GetString(8184)) & a)
            starts.Add(h & StringTable.GetString(8748) & Format(n, StringTable.GetString(8184)) & a)
        Next
        Return sentence.Substring(starts.First(Function(s) sentence.StartsWith(s)).Length, chars)
    End Function

    <Fact>
    Public Sub ManagerOpensAtStartAndListsTheTargetsFile()
        Dim file As New dsTargets()
        AddTarget(file.dtTarget, "211000001", "ALPHA", False)
        AddTarget(file.dtTarget, "211000002", "BRAVO", True)
        file.WriteXml(NewFolder() & StringTable.GetString(27388), XmlWriteMode.WriteSchema)
        Try
            Dim grid = Start().dgvTargets
            Assert.Equal({"211000001", "211000002"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)))
            Assert.Equal("BRAVO", grid.Rows(1).Cells(3).Value)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub DeleteAfterConfirmationAndSelectAllChangeTheTargets()
        Dim folder = NewFolder()
        AddTarget(Targets, "211000011", "ALPHA", False).chkSelect = False
        AddTarget(Targets, "211000012", "BRAVO", True).chkSelect = False
        Try
            Dim doc = Start()
            doc.btnSelectAll.PerformClick()
            Assert.All(Targets, Sub(r) Assert.True(r.chkSelect))
            doc.btnUnselectAll.PerformClick()
            Assert.All(Targets, Sub(r) Assert.False(r.chkSelect))
            doc.dgvTargets.CurrentCell = doc.dgvTargets.Rows(0).Cells(1)
            Dim boxes = AnswerBoxes()
            doc.btnDelete.PerformClick()
            Assert.Equal(1, boxes.Count)
            Assert.Equal({"211000012"}, Targets.Select(Function(r) r.tbMMSI))
            Assert.Equal(1, doc.dgvTargets.Rows.Count)
            Dim saved As New dsTargets()
            saved.ReadXml(folder & StringTable.GetString(27388), XmlReadMode.ReadSchema)
            Assert.Equal({"211000012"}, saved.dtTarget.Select(Function(r) r.tbMMSI))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub EditAndAddAClassATargetThroughItsVesselDocument()
        NewFolder()
        AddTarget(Targets, "9074729", "ALPHA", False).dtpETA = CStr(Date.Today)
        Try
            Dim doc = Start()
            Dim boxes = AnswerBoxes()
            Dim vessels = Function() Global.AISTargetsCreator.My.MyProject.Forms.frmMain.SandDockManager1.GetDockControls().OfType(Of AIS_ClassA_Vessel)()
            doc.dgvTargets.CurrentCell = doc.dgvTargets.Rows(0).Cells(1)
            doc.btnEdit.PerformClick()
            Dim edited = vessels().Single()
            Assert.Equal("ALPHA", edited.tbName.Text)
            edited.tbName.Text = "ALPHA II"
            edited.Activate() : edited.btnSave.PerformClick()
            doc.Activate() : doc.btnAddClassA.PerformClick()
            Dim added = vessels().Last()
            added.tbIMOnumber.Text = "9074730" : added.tbName.Text = "BRAVO"
            added.Activate() : added.btnSave.PerformClick()
            doc.Activate() : doc.btnSelectAll.PerformClick()
            Assert.Equal({"ALPHA II", "BRAVO"}, doc.dgvTargets.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(3).Value)))
            Assert.Empty(boxes)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub CreateSendsMessages1And5ForClassAAnd18To24ForClassBOverUdp()
        NewFolder()
        Dim a = AddTarget(Targets, "211000021", "ALPHA", False)
        Dim b = AddTarget(Targets, "211000022", "BRAVO", True)
        Try
            Dim doc = Start()
            Dim listener = ChooseUdp(doc)
            Assert.StartsWith("127.0.0.1", doc.lblPortParameters.Text)
            Dim boxes = AnswerBoxes()
            doc.btnCreateTargets.PerformClick()
            Dim s = Received(listener)
            Assert.Equal({StringTable.GetString(24820)}, boxes)
            Assert.Equal(8, s.Count)
            Dim m1 As New AisEncoderTests.Bits(Payload(s(0), 28), 28)
            Dim m5 As New AisEncoderTests.Bits(Payload(s(1), 40) & Payload(s(2), 31), 71)
            Dim m18 As New AisEncoderTests.Bits(Payload(s(3), 28), 28)
            Dim m19 As New AisEncoderTests.Bits(Payload(s(4), 40) & Payload(s(5), 12), 52)
            Dim m24a As New AisEncoderTests.Bits(Payload(s(6), 28), 28)
            Dim m24b As New AisEncoderTests.Bits(Payload(s(7), 28), 28)
            Assert.Equal({1L, 211000021, 5, 211000021, 18, 211000022, 19, 211000022, 24, 211000022, 24, 211000022},
                         {m1.U(0, 6), m1.U(8, 30), m5.U(0, 6), m5.U(8, 30), m18.U(0, 6), m18.U(8, 30), m19.U(0, 6), m19.U(8, 30), m24a.U(0, 6), m24a.U(8, 30), m24b.U(0, 6), m24b.U(8, 30)})
            Assert.Equal({"ALPHA", "BRAVO", "BRAVO"}, {m5.T(112, 20), m19.T(143, 20), m24a.T(40, 20)}.Select(Function(t) t.Trim()))
            Assert.Equal({70L, 70, 70}, {m5.U(232, 8), m19.U(263, 8), m24b.U(40, 8)})
            Assert.Equal({CLng(CDec(a.Latitude) * 10000), CLng(CDec(a.Longitude) * 10000), CLng(CDec(b.Latitude) * 10000), CLng(CDec(b.Longitude) * 10000)},
                         {m1.S(89, 27), m1.S(61, 28), m18.S(85, 27), m18.S(57, 28)})
            Assert.InRange(CDec(a.Latitude), 3280D, 3320D)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub UnregisteredStopsAtTheEleventhTickedTarget()
        NewFolder()
        For i = 1 To 11
            AddTarget(Targets, (211000100 + i).ToString(), "T" & i, False)
        Next
        Try
            Dim doc = Start()
            Dim listener = ChooseUdp(doc)
            Dim boxes = AnswerBoxes()
            doc.btnCreateTargets.PerformClick()
            Assert.Equal(30, Received(listener).Count)
            Assert.Equal({StringTable.GetString(24508)}, boxes)
            Assert.False(doc.Parent IsNot Nothing OrElse Global.AISTargetsCreator.My.MyProject.Forms.frmMain.btnStart.Enabled)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub ClickingARowShowsItsDetailsOnTheMainWindow()
        NewFolder()
        AddTarget(Targets, "211000031", "ALPHA", False).tbCallSign = "DABC"
        AddTarget(Targets, "211000032", "BRAVO", True).tbCallSign = "EFGH"
        Try
            Dim grid = Start().dgvTargets
            GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(1, 1)})
            Dim main = Global.AISTargetsCreator.My.MyProject.Forms.frmMain
            Assert.Equal({"211000032", "BRAVO", "EFGH"}, {main.txtDestMMSI.Text, main.txtName.Text, main.txtCallSign.Text})
        Finally
            Finish()
        End Try
    End Sub
End Class
