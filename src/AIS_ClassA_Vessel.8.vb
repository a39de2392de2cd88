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
    Private Function GetCourseBox(ByVal doc As AIS_ClassA_Vessel) As TextBox
        Return doc.tbSOG
    End Function

    Private Function GetSpeedBox(ByVal doc As AIS_ClassA_Vessel) As TextBox
        Return doc.tbCOG
    End Function

    Private Function GetTargetSpeedBox(ByVal doc As AIS_ClassA_Vessel) As TextBox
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
            Return CType(BridgeUtilities.GeneralSource.Rows(0), dsSettings.dtGeneralSettingsRow)
        End Get
    End Property

    ''' <summary>Saves an opened target into its row.</summary>
    Private Sub InitializeTarget()
        For Each row As dsTargets.dtTargetRow In BridgeUtilities.TargetsBackup.Rows
            If row.RowState <> DataRowState.Deleted AndAlso row.TargetID = Me.TabText Then
                FillTargetRow(row)
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>Saves a new target as a new row, keyed by its IMO number.</summary>
    Private Sub LoadVesselTargets()
        Dim row As dsTargets.dtTargetRow = CType(BridgeUtilities.TargetsBackup.NewRow(), dsTargets.dtTargetRow)
        row.TargetID = tbIMOnumber.Text
        FillTargetRow(row)
        BridgeUtilities.TargetsBackup.Rows.Add(row)
        Me.TabText = row.TargetID
    End Sub

    ' The columns UpdateTargetRows loads.
    Private Sub FillTargetRow(ByVal row As dsTargets.dtTargetRow)
        row.MMSI = tbMMSI.Text
        row.CallSign = tbCallSign.Text
        row.IMO = tbIMOnumber.Text
        row.VesselName = tbName.Text
        row.DimensionA = tbDimA.Text
        row.DimensionB = tbDimB.Text
        row.DimensionC = tbDimC.Text
        row.DimensionD = tbDimD.Text
        row.Destination = tbDestination.Text
        row.ETA = CStr(dtpETA.Value)
        row.ShipTypeIndex = cmbTypeOfShip.SelectedIndex
        row.CargoTypeIndex = cmbTypeOfCargo.SelectedIndex
        row.RAIM = chkRAIM.Checked
        row.PositionDeviceIndex = cmbPositionDevice.SelectedIndex
        row.PositionAccuracyIndex = cmbPositionAccuracy.SelectedIndex
        row.Draught = tbDraught.Text
        row.COG = tbCOG.Text
        row.SOG = tbSOG.Text
        row.Heading = tbHDG.Text
        row.ROT = tbROT.Text
        row.NavStatus = CStr(cmbNavStatus.SelectedIndex)
        row.OwnShip = chkOwnShip.Checked
        row.SpecialManeuver = chkSpecManInd.Checked
        row.Message1 = chkMsg1Xmit.Checked
        row.Message5 = chkMsg5Xmit.Checked
        row.NoTargetID = chkNoTI.Checked
        row.Latitude = DegreesInputBox1.Text
        row.Longitude = DegreesInputBox2.Text
    End Sub
#End Region

#Region " Port labels "
    ' A port name dropped on the AIS or radar port label selects that port.
    Private Sub OnPortDragEnter(ByVal sender As Object, ByVal e As DragEventArgs)
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub OnPortDragDrop(ByVal sender As Object, ByVal e As DragEventArgs)
        CType(sender, Label).Text = CStr(e.Data.GetData(DataFormats.Text))
    End Sub
#End Region

End Class

''' <summary>
''' The own ship as GetDockLayoutInfo reads it from the GPS document: its course, speed, latitude
''' and longitude boxes fill Mmsi, Imo, CallSign and VesselName. SendPositionReport reads them back
''' as Latitude, Longitude, COG and SOG, and hands COG to the CPA as the own ship's speed and SOG as
''' its course.
''' </summary>
Public Structure DockInfo
    Public Mmsi As Double
    Public Imo As Double
    Public CallSign As String
    Public VesselName As String

    Public ReadOnly Property Latitude As String
        Get
            Return CallSign
        End Get
    End Property

    Public ReadOnly Property Longitude As String
        Get
            Return VesselName
        End Get
    End Property

    Public ReadOnly Property COG As Double
        Get
            Return Imo
        End Get
    End Property

    Public ReadOnly Property SOG As Double
        Get
            Return Mmsi
        End Get
    End Property
End Structure

Public Enum VesselState
    Stopped
    Running
End Enum
