Partial Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' The parameters match System.EventHandler, so AddHandler can attach this to standard control
    ''' events such as CheckedChanged.
    ''' </summary>
    Private Sub HandleVesselEvent(sender As Object, e As EventArgs)
    End Sub

#Region " Targets manager "
    ' BaseSelectTargets sets these late-bound, in this order, on every vessel it creates.

    ''' <summary>The directory the targets were read from.</summary>
    Public Property LoadFromXML As String

    ''' <summary>Loads the row of the given target into the document.</summary>
    Public Property LoadVesselFromFile As String
        Get
            Return _vesselKey
        End Get
        Set(ByVal value As String)
            _vesselKey = value
            UpdateTargetRows(value)
        End Set
    End Property
    Private _vesselKey As String

    ''' <summary>
    ''' The target being edited. Editing a stored target opens its update dialog beside the
    ''' document; a new target has no row yet and opens none.
    ''' </summary>
    Public Property EditVessel As String
        Get
            Return _editKey
        End Get
        Set(ByVal value As String)
            _editKey = value
            If AIS_ClassA_frmUpdate.FindTarget(value) IsNot Nothing Then
                Dim dialog As New AIS_ClassA_frmUpdate()
                dialog.TargetName = value
                dialog.Manager = My.Forms.frmMain.SandDockManager1
                dialog.Open()
            End If
        End Set
    End Property
    Private _editKey As String

    ''' <summary>Opens the document in the main window.</summary>
    Public Sub RegisterXmlEvents()
        Me.Manager = My.Forms.frmMain.SandDockManager1
        Me.Open()
    End Sub
#End Region

#Region " Controls the code reaches through helpers "
    ' The CPA parameter order and the TTM/OSD field order and formats show which box each of
    ' these stands for: the "course box" is read as the speed and the "speed box" as the course.
    Private Function GetSogBox(ByVal doc As AIS_ClassA_Vessel) As TextBox
        Return doc.tbSOG
    End Function

    Private Function GetCogBox(ByVal doc As AIS_ClassA_Vessel) As TextBox
        Return doc.tbCOG
    End Function

    Private Function GetHeadingBox(ByVal doc As AIS_ClassA_Vessel) As TextBox
        Return doc.tbHDG
    End Function

    Private Function GetNameBox(ByVal doc As AIS_ClassA_Vessel) As TextBox
        Return doc.tbName
    End Function

    Private Function GetLatitudeBox(ByVal doc As AIS_ClassA_Vessel) As MaskedTextBox
        Return doc.DegreesInputBox1
    End Function

    Private Function GetLongitudeBox(ByVal doc As AIS_ClassA_Vessel) As MaskedTextBox
        Return doc.DegreesInputBox2
    End Function

    ' The four timers the closing handler stops.
    Private Function GetCurrentState(ByVal doc As AIS_ClassA_Vessel) As Timer
        Return doc.PositionUpdateTimer
    End Function

    Private Function GetActiveRecord(ByVal doc As AIS_ClassA_Vessel) As Timer
        Return doc.timerMessage1
    End Function

    Private Function GetLinkedRows(ByVal doc As AIS_ClassA_Vessel) As Timer
        Return doc.timerMessage5
    End Function

    Private Function GetSourceData(ByVal doc As AIS_ClassA_Vessel) As Timer
        Return doc.timerRadar
    End Function

    Private Sub StopTimer(ByVal t As Timer)
        t.Stop()
    End Sub
#End Region

#Region " Conversions and text "
    Private Function ToDecimalValue(ByVal latitude As Object) As Decimal
        Return BridgeUtilities.LatitudeToDecimal(CStr(latitude))
    End Function

    Private Function ToDecimalLenient(ByVal longitude As Object) As Decimal
        Return BridgeUtilities.LongitudeToDecimal(CStr(longitude))
    End Function

    Private Function ConvertDecimalToObject(ByVal latitude As Decimal) As String
        Return BridgeUtilities.DecimalToLatitude(latitude)
    End Function

    Private Function ConvertDecimalToText(ByVal longitude As Decimal) As String
        Return BridgeUtilities.DecimalToLongitude(longitude)
    End Function

    Private Function CheckDecimalRange(ByVal latitude As Decimal, ByVal longitude As Decimal, ByVal range As Decimal) As BridgeUtilities.DecimalPair
        Return BridgeUtilities.CalculateDestinationPoint(latitude, longitude, range)
    End Function

    Private Function ToDoubleValue(ByVal value As Object) As Double
        Return CDbl(value)
    End Function

    Private Function ParseDouble(ByVal text As String) As Double
        Return Val(text)
    End Function

    Private Function ToNumber(ByVal text As String) As Double
        Return Val(text)
    End Function

    Private Function ParseBoolean(ByVal value As Object) As Boolean
        Return CBool(value)
    End Function

    Private Function GetCheckedValue(ByVal box As CheckBox) As Boolean
        Return box.Checked
    End Function

    Private Function GetMaskedText(ByVal box As MaskedTextBox) As String
        Return box.Text
    End Function

    Private Function GetTextBoxText(ByVal box As TextBox) As String
        Return box.Text
    End Function

    Private Function FormatValue(ByVal value As Object, ByVal style As String) As String
        Return Format(value, style)
    End Function

    Private Function BuildText(ByVal text As System.Text.StringBuilder) As String
        Return text.ToString()
    End Function

    Private Function ConcatText(ByVal parts As String()) As String
        Return String.Concat(parts)
    End Function

    ' The UTC time the radar sentences carry.
    Private Function GetCurrentValue() As Date
        Return Date.UtcNow
    End Function

    ' CourseAndDistance from the own ship to this target: the CPA takes the distance as its fifth
    ' argument (range) and the course as its sixth (bearing), and TTM sends them in that order.
    Private Function GetCourse(ByVal cd As CourseAndDistance) As Decimal
        Return cd.Distance
    End Function

    Private Function GetDistance(ByVal cd As CourseAndDistance) As Decimal
        Return cd.Course
    End Function

    Private Function CalculateCpa(ByVal calculator As CpaCalculator, ByVal speedOwnShip As Double, ByVal courseOwnShip As Double, ByVal speedTarget As Double, ByVal courseTarget As Double, ByVal range As Double, ByVal bearing As Double) As Object
        Return calculator.CalcCPA(speedOwnShip, courseOwnShip, speedTarget, courseTarget, range, bearing)
    End Function
#End Region

#Region " Settings and saving "
    Private dr As dsSettings.dtGeneralSettingsRow

    Private ReadOnly Property TargetSettings As dsSettings.dtGeneralSettingsRow
        Get
            Return CType(BridgeUtilities.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        End Get
    End Property

    ''' <summary>Saves an opened target into its row.</summary>
    Private Sub InitializeTarget()
        Dim row As dsTargets.dtTargetRow = AIS_ClassA_frmUpdate.FindTarget(Me.TabText)
        If row IsNot Nothing Then FillTargetRow(row)
    End Sub

    ''' <summary>Saves a new target as a new Class A row (the targets manager's marker), keyed by its IMO number.</summary>
    Private Sub LoadVesselTargets()
        Dim row As dsTargets.dtTargetRow = CType(BridgeUtilities.TargetsTable.NewRow(), dsTargets.dtTargetRow)
        row.ID = tbIMOnumber.Text
        row.Type = Localization.ColumnNames.GetString(5092)
        FillTargetRow(row)
        BridgeUtilities.TargetsTable.Rows.Add(row)
        Me.TabText = row.ID
    End Sub

    ' The columns UpdateTargetRows loads.
    Private Sub FillTargetRow(ByVal row As dsTargets.dtTargetRow)
        row.tbMMSI = tbMMSI.Text
        row.tbCallSign = tbCallSign.Text
        row.tbIMO_No = tbIMOnumber.Text
        row.tbName = tbName.Text
        row.tbDim_A = tbDimA.Text
        row.tbDim_B = tbDimB.Text
        row.tbDim_C = tbDimC.Text
        row.tbDim_D = tbDimD.Text
        row.tbDestination = tbDestination.Text
        row.dtpETA = CStr(dtpETA.Value)
        row.cmbTypeOfShip = cmbTypeOfShip.SelectedIndex
        row.cmbTypeOfCargo = cmbTypeOfCargo.SelectedIndex
        row.chkRAIM = chkRAIM.Checked
        row.cmbPositionDevice = cmbPositionDevice.SelectedIndex
        row.cmbPositionAccuracy = cmbPositionAccuracy.SelectedIndex
        row.tbDraught = tbDraught.Text
        row.tbCOG = tbCOG.Text
        row.tbSOG = tbSOG.Text
        row.tbHDG = tbHDG.Text
        row.tbROT = tbROT.Text
        row.cmbNavStatus = CStr(cmbNavStatus.SelectedIndex)
        row.chkOwnShip = chkOwnShip.Checked
        row.chkSpecManInd = chkSpecManInd.Checked
        row.chkMsg1Xmit = chkMsg1Xmit.Checked
        row.chkMsg5Xmit = chkMsg5Xmit.Checked
        row.chkNoTI = CStr(chkNoTI.Checked)
        row.Latitude = DegreesInputBox1.Text
        row.Longitude = DegreesInputBox2.Text
    End Sub
#End Region

#Region " Send path and ports "
    Private ReadOnly Property TargetDocument As AIS_ClassA_Vessel
        Get
            Return Me
        End Get
    End Property

    ''' <summary>Sends one AIS sentence through the port at portIndex (9999: UDP).</summary>
    Private Sub Save_class_A_Vessel_AIS_Msg(ByVal portIndex As Integer, ByVal sentence As String, ByVal appendChecksum As Boolean)
        WriteSentence(GetOutputWindow(Me), portIndex, sentence, appendChecksum)
    End Sub

    Private Sub WriteSentence(ByVal portSettings As Object, ByVal portIndex As Integer, ByVal sentence As String, ByVal appendChecksum As Boolean)
        BridgeUtilities.RunPortLoop(portSettings, portIndex, sentence, appendChecksum)
    End Sub

    ' The owner RunPortLoop opens a closed serial port for: the document.
    Private Function GetOutputWindow(ByVal doc As AIS_ClassA_Vessel) As Object
        Return doc.VesselKey
    End Function

    ''' <summary>
    ''' Claims serial port index for this document (its callers pass 7988 for the AIS port, 7998 for the radar port).
    ''' False when there is no such port or it cannot be opened.
    ''' </summary>
    Private Function ClaimPort(ByVal index As Integer, ByVal tag As String) As Boolean
        If index < 0 OrElse index >= BridgeUtilities.PortCollection.Count Then Return False
        Return BridgeUtilities.OpenPort(index, VesselKey)
    End Function

    ''' <summary>
    ''' Leaves serial port index with the given value in place of this document's claim (an empty
    ''' one on closing): the claim is released. The UDP link (9999) holds no claim.
    ''' </summary>
    Private Sub ReleasePort(ByVal index As Integer, ByVal value As Object)
        If index < 0 OrElse index >= BridgeUtilities.PortCollection.Count Then Exit Sub
        BridgeUtilities.ClosePort(index, VesselKey)
    End Sub

    ' The document, as the owner of the ports it claims.
    Private ReadOnly Property VesselKey As Object
        Get
            Return Me
        End Get
    End Property
#End Region

#Region " Port labels "
    ''' <summary>
    ''' Offers the UDP link and the serial ports; the one chosen becomes the label's text, which
    ''' HandlePortRead (AIS) or ReadSerialData (radar) then reads.
    ''' </summary>
    Private Sub OnPortLabelClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim portLabel As Label = CType(sender, Label)
        Dim menu As New ContextMenuStrip()
        menu.Items.Add(Localization.ColumnNames.GetString(8230))
        For Each port As System.IO.Ports.SerialPort In BridgeUtilities.PortCollection
            menu.Items.Add(port.PortName)
        Next
        AddHandler menu.ItemClicked, Sub(s As Object, a As ToolStripItemClickedEventArgs) portLabel.Text = a.ClickedItem.Text
        menu.Show(portLabel, 0, portLabel.Height)
    End Sub
#End Region

End Class

''' <summary>
''' The own ship as GetOwnShipInfo reads it from the GPS document's course, speed, latitude and
''' longitude boxes.
''' </summary>
Public Structure OwnShipInfo
    Public Course As Double
    Public Speed As Double
    Public Latitude As String
    Public Longitude As String
End Structure

Public Enum VesselState
    Stopped
    Running
End Enum
