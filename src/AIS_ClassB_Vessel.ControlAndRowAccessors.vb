' Gives the rest of the vessel document one-line static routes to its controls, to typed rows of
' the target and settings tables, and to a few framework members, so a caller passes in a
' document, control or row and reads or sets one value. Row accessors take the row as Object and
' cast it with DirectCast, so a wrong row type, or a value boxed as another type, throws
' InvalidCastException instead of being converted. Every accessor is marked NoInlining, so the JIT
' keeps each one as its own call. None of them keeps state; each call reads or writes the object
' passed in at that moment.
Imports System.Net.Sockets
Imports System.Xml.XPath
Imports AISTargetsCreator.AIS_Client
Imports System.Runtime.CompilerServices

Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Returns the IMO column boxed as Object, while SetImoNumber takes it back as a String; e must
    ''' be a target row, or the cast throws.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetImoNumber(e As Object) As Object
        Return DirectCast(e, dsTargets.dtTargetRow).tbIMO_No
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLatitude(e As Object, o As Object)
        ' The value must already be a String or Nothing, because DirectCast does no conversion: a
        ' boxed Double such as 52.5 throws InvalidCastException. Latitude is kept as text, the
        ' same form GetRowLatitude returns.
        DirectCast(e, dsTargets.dtTargetRow).Latitude = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLongitude(e As Object, o As Object)
        ' Same rule as SetLatitude: longitude is stored as text, and only a String or Nothing
        ' passes the cast.
        DirectCast(e, dsTargets.dtTargetRow).Longitude = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCourseOverGround(e As Object, o As Object)
        ' Course over ground is held as text, so a number has to be turned into a string before
        ' the call; a boxed Single throws here.
        DirectCast(e, dsTargets.dtTargetRow).tbCOG = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSpeedOverGround(e As Object, o As Object)
        ' Speed over ground is likewise text, and GetRowSog reads the same column back unchanged.
        DirectCast(e, dsTargets.dtTargetRow).tbSOG = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetHeading(e As Object, o As Object)
        ' Writes the row's tbHDG column. GetHeadingTextBox returns a control with the same name,
        ' but this method changes the row, not the control.
        DirectCast(e, dsTargets.dtTargetRow).tbHDG = DirectCast(o, String)
    End Sub

    ''' <summary>
    ''' Groups two Decimal values with two strings. Decimal is the type NumericUpDown.Value uses. As
    ''' a Structure it is copied whole on each assignment, so changing a copy leaves the original
    ''' alone.
    ''' </summary>
    Private Structure DockSnapshot
        Dim FirstValue As Decimal
        Dim SecondValue As Decimal
        Dim FirstText As String
        Dim SecondText As String
    End Structure

    ' The document's controls, as the code reaches them.

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMmsiTextBox(e As AIS_ClassB_Vessel) As TextBox
        ' Returns the control itself, not its text; GetCurrentMmsi reads the same box's Text in
        ' one step.
        Return e.tbMMSI
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNameTextBox(e As AIS_ClassB_Vessel) As TextBox
        Return e.tbName
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCallSignTextBox(e As AIS_ClassB_Vessel) As TextBox
        Return e.tbCallSign
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDimATextBox(e As AIS_ClassB_Vessel) As TextBox
        ' Each of the four dimension boxes, A to D, has its own accessor, and the row keeps their
        ' values as text in tbDim_A to tbDim_D.
        Return e.tbDimA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDimBTextBox(e As AIS_ClassB_Vessel) As TextBox
        Return e.tbDimB
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDimCTextBox(e As AIS_ClassB_Vessel) As TextBox
        Return e.tbDimC
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDimDTextBox(e As AIS_ClassB_Vessel) As TextBox
        Return e.tbDimD
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDraughtTextBox(e As AIS_ClassB_Vessel) As TextBox
        ' Draught has a box and a row writer, SetDraught, but no row reader among these accessors.
        Return e.tbDraught
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVendorIdTextBox(e As AIS_ClassB_Vessel) As TextBox
        Return e.tbVendorId
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSafetyMessageTextBox(e As AIS_ClassB_Vessel) As TextBox
        ' Its row column is tbMsg14SafetyMessage, which GetRowSafetyMessage reads and
        ' SetSafetyMessage writes.
        Return e.tbSafetyMessage
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCogTextBox(e As AIS_ClassB_Vessel) As TextBox
        Return e.tbCOG
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSogTextBox(e As AIS_ClassB_Vessel) As TextBox
        Return e.tbSOG
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetHeadingTextBox(e As AIS_ClassB_Vessel) As TextBox
        Return e.tbHDG
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLatitudeBox(e As AIS_ClassB_Vessel) As MaskedTextBox
        ' DegreesInputBox1 is a MaskedTextBox. GetLatitudeInput and GetTotalTextBox return this
        ' same control, so all three name one object, and a change made through any of them shows
        ' in the others.
        Return e.DegreesInputBox1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLongitudeBox(e As AIS_ClassB_Vessel) As MaskedTextBox
        ' Returns DegreesInputBox2, the same control that GetLongitudeInput and GetAmountTextBox
        ' return.
        Return e.DegreesInputBox2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLatitudeInput(e As AIS_ClassB_Vessel) As MaskedTextBox
        Return e.DegreesInputBox1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLongitudeInput(e As AIS_ClassB_Vessel) As MaskedTextBox
        Return e.DegreesInputBox2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTotalTextBox(e As AIS_ClassB_Vessel) As MaskedTextBox
        ' Returns DegreesInputBox1 again, the control GetLatitudeBox gives.
        Return e.DegreesInputBox1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAmountTextBox(e As AIS_ClassB_Vessel) As MaskedTextBox
        ' Returns DegreesInputBox2 again, the control GetLongitudeBox gives.
        Return e.DegreesInputBox2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetShipTypeComboBox(e As AIS_ClassB_Vessel) As ComboBox
        ' The box's selected index, read through GetComboValue, is an Integer, the same type as
        ' the row's cmbTypeOfShip column.
        Return e.cbShipType
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCargoTypeComboBox(e As AIS_ClassB_Vessel) As ComboBox
        Return e.cbCargoType
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPositionDeviceComboBox(e As AIS_ClassB_Vessel) As ComboBox
        ' Device and accuracy combos line up with the Integer row columns cmbPositionDevice and
        ' cmbPositionAccuracy.
        Return e.cbPositionDevice
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPositionAccuracyComboBox(e As AIS_ClassB_Vessel) As ComboBox
        Return e.cbPositionAccuracy
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRaimCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        ' The checkbox state lines up with the Boolean row column chkRAIM through GetRowRaim and
        ' SetRaim.
        Return e.chkRAIM
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUnitCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        ' This box's row column is chkClassB_Unit, not chkUnit. The Display, DSC, Band and Msg22
        ' boxes follow the same chkClassB_ prefix on the row side.
        Return e.chkUnit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDisplayCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        Return e.chkDisplay
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDscCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        Return e.chkDSC
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetBandCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        Return e.chkBand
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMsg22CheckBox(e As AIS_ClassB_Vessel) As CheckBox
        Return e.chkMsg22
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAssignedModeCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        Return e.chkAssignedMode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDteCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        Return e.chkDTE
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOwnShipCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        ' The row side has SetOwnShip but no reader among these accessors.
        Return e.chkOwnShip
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMsg18XmitCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        ' GetPositionXmitCheckBox returns this same box.
        Return e.chkMsg18Xmit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMsg19XmitCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        Return e.chkMsg19Xmit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMsg24XmitCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        Return e.chkMsg24Xmit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMsg14XmitCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        ' Among the transmit boxes, only this one has a single accessor; GetRowMsg14Xmit reads its
        ' row column, chkMsg14Xmit.
        Return e.chkMsg14Xmit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPositionXmitCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        ' Same box as GetMsg18XmitCheckBox; the row column for both is chkMsg18Xmit, which
        ' GetRowPositionXmit reads.
        Return e.chkMsg18Xmit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetStaticXmitCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        ' Same box as GetMsg19XmitCheckBox; the row column is chkMsg19Xmit, which GetRowStaticXmit
        ' reads.
        Return e.chkMsg19Xmit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetExtendedXmitCheckBox(e As AIS_ClassB_Vessel) As CheckBox
        ' Same box as GetMsg24XmitCheckBox; the row column is chkMsg24Xmit, which
        ' GetRowExtendedXmit reads.
        Return e.chkMsg24Xmit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPositionIntervalNumeric(e As AIS_ClassB_Vessel) As NumericUpDown
        ' Interval controls 1 to 4 pair, in order, with the position, static, extended and Msg14
        ' names, and their values are Decimal.
        Return e.nudInterval1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetStaticIntervalNumeric(e As AIS_ClassB_Vessel) As NumericUpDown
        Return e.nudInterval2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetExtendedIntervalNumeric(e As AIS_ClassB_Vessel) As NumericUpDown
        Return e.nudInterval3
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMsg14IntervalNumeric(e As AIS_ClassB_Vessel) As NumericUpDown
        Return e.nudInterval4
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAisPortLabel(e As AIS_ClassB_Vessel) As Label
        ' The AIS and radar port labels and their parameter labels can be set with SetLabelText,
        ' which assigns Control.Text like the other text setters.
        Return e.lblAisPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRadarPortLabel(e As AIS_ClassB_Vessel) As Label
        Return e.lblRadarPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAisPortParametersLabel(e As AIS_ClassB_Vessel) As Label
        Return e.lblAisPortParameters
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRadarPortParametersLabel(e As AIS_ClassB_Vessel) As Label
        Return e.lblRadarPortParameters
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetStopButton(e As AIS_ClassB_Vessel) As Button
        Return e.btnStop
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function InvokeVesselSetup(e As AIS_ClassB_Vessel) As ToolTip
        ' Returns the ToolTip1 component and calls nothing else; SetToolTipTitle and ShowToolTip
        ' act on a tooltip such as this one.
        Return e.ToolTip1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTimer1(e As AIS_ClassB_Vessel) As Timer
        ' Timers 1 to 6 map, in order, to PositionUpdateTimer, then the message 18, 19, 24 and 14
        ' timers, then the radar timer. StopTimer halts any of them.
        Return e.PositionUpdateTimer
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTimer2(e As AIS_ClassB_Vessel) As Timer
        Return e.timerMessage18
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTimer3(e As AIS_ClassB_Vessel) As Timer
        Return e.timerMessage19
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTimer4(e As AIS_ClassB_Vessel) As Timer
        Return e.timerMessage24
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTimer5(e As AIS_ClassB_Vessel) As Timer
        Return e.timerMessage14
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTimer6(e As AIS_ClassB_Vessel) As Timer
        Return e.timerRadar
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCurrentMmsi(e As AIS_ClassB_Vessel) As String
        ' Reads the MMSI box at call time, so it includes text that has been typed but not yet
        ' written to a row; GetRowMmsi gives the row's value instead.
        Return e.tbMMSI.Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVesselKey(e As AIS_ClassB_Vessel) As String
        ' The key is the document's own Text, so it is whatever ApplyTarget last wrote there.
        Return e.Text
    End Function

    ''' <summary>
    ''' The document stands for the target whose key it takes as its text; a document with no text
    ''' is a new target.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ApplyTarget(e As AIS_ClassB_Vessel, key As String)
        e.Text = key
    End Sub

    ' Plain accesses to a control, a key event, a tooltip, a timer or a table.

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControlText(c As Control) As String
        ' GetControlText, GetTextBoxText, GetText and GetInputValue all return Control.Text the
        ' same way. For a MaskedTextBox, that text follows its TextMaskFormat setting.
        Return c.Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBoxText(c As Control) As String
        Return c.Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetText(c As Control) As String
        Return c.Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInputValue(c As Control) As String
        Return c.Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetText(c As Control, s As String)
        ' SetText, SetControlText and SetLabelText each assign Control.Text, which raises
        ' TextChanged only when the value actually changes.
        c.Text = s
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlText(c As Control, s As String)
        c.Text = s
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabelText(c As Control, s As String)
        c.Text = s
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMaskedText(c As MaskedTextBox, s As String)
        ' A MaskedTextBox takes the text through its mask, so characters that do not fit a mask
        ' position are not stored.
        c.Text = s
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMask(c As MaskedTextBox, s As String)
        ' Changing the mask reapplies it to the text already in the box.
        c.Mask = s
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChecked(c As CheckBox) As Boolean
        ' GetChecked and IsChecked read the same property.
        Return c.Checked
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsChecked(c As CheckBox) As Boolean
        Return c.Checked
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetChecked(c As CheckBox, b As Boolean)
        ' Assigning the value the box already has raises no CheckedChanged; only a change does.
        c.Checked = b
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlEnabled(c As Control, b As Boolean)
        ' Disabling a container also disables the controls inside it.
        c.Enabled = b
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboValue(c As ComboBox) As Integer
        ' Returns the index, not the item; -1 means nothing is selected, and SetShipType or
        ' SetCargoType would store that -1 as is.
        Return c.SelectedIndex
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboText(c As ComboBox) As String
        ' For a combo this is the shown item's text, or the typed text when the box is editable.
        Return c.Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedIndex(c As ComboBox, i As Integer)
        ' An index of -1 clears the selection; an index at or past Items.Count throws
        ' ArgumentOutOfRangeException. A change raises SelectedIndexChanged.
        c.SelectedIndex = i
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNumericValue(c As NumericUpDown, n As Decimal)
        ' A value outside the box's Minimum to Maximum range throws ArgumentOutOfRangeException
        ' instead of being clamped.
        c.Value = n
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectionStart(c As TextBoxBase, i As Integer)
        ' A negative start throws ArgumentOutOfRangeException; a start past the end of the text
        ' puts the caret at the end.
        c.SelectionStart = i
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub FocusControl(c As Control)
        ' Focus returns whether the control took focus, and that result is discarded here; a
        ' hidden or disabled control does not take it.
        c.Focus()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetKeyCode(e As KeyEventArgs) As Keys
        Return e.KeyCode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSuppressKeyPress(e As KeyEventArgs, b As Boolean)
        ' Setting this to True also sets Handled and stops the KeyPress event from firing for this
        ' key.
        e.SuppressKeyPress = b
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolTipTitle(t As ToolTip, s As String)
        ' The title applies to tips shown after it is set.
        t.ToolTipTitle = s
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ShowToolTip(t As ToolTip, s As String, c As Control, duration As Integer)
        ' The duration is in milliseconds; for example, 3000 shows the tip over control c for
        ' three seconds.
        t.Show(s, c, duration)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub StopTimer(t As Timer)
        ' Stopping a timer that is already stopped does nothing.
        t.Stop()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function LeftPart(s As String, length As Integer) As String
        ' Uses Strings.Left: LeftPart("ABCDEF", 3) gives "ABC", LeftPart("AB", 5) gives the whole
        ' "AB", Nothing gives an empty string, and a negative length throws ArgumentException.
        Return Strings.Left(s, length)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedKey(e As Object) As Object
        ' Returns its argument unchanged, as the same reference.
        Return e
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMmsiSeed() As Date
        ' Now is the local date and time, read afresh on each call, so two calls in a row can
        ' differ.
        Return Now
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ToRangeNumber(s As String) As Decimal
        ' Val reads the leading number, skips blanks and uses '.' as the decimal sign in every
        ' culture: "12.5 nm" gives 12.5, "1 2" gives 12, and text starting with a letter gives 0.
        ' CDec then turns that Double into a Decimal.
        Return CDec(Val(s))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ResolveValue(n As Integer) As String
        ' CStr of an Integer gives its digits, with a minus sign for negatives: 42 gives "42" and
        ' -7 gives "-7".
        Return CStr(n)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRows(table As Object) As DataRowCollection
        ' The table must be a DataTable or a type derived from it, or the cast throws.
        Return DirectCast(table, DataTable).Rows
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function NewTargetRow(table As Object) As DataRow
        ' NewRow gives a row with the table's columns that is still detached; it joins the table
        ' only through AddRow.
        Return DirectCast(table, DataTable).NewRow()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddRow(rows As DataRowCollection, row As DataRow)
        ' Add throws if the row belongs to another table or is already in this one, and it
        ' enforces constraints such as a primary key.
        rows.Add(row)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub EndRowEdit(row As DataRow)
        ' Commits an edit begun with BeginEdit, so any constraint checks held back during that
        ' edit run here.
        row.EndEdit()
    End Sub

    ' A target row's columns, read.

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowMmsi(e As Object) As String
        ' Each reader returns one typed property of the row; e must be a dsTargets.dtTargetRow, or
        ' DirectCast throws InvalidCastException.
        Return DirectCast(e, dsTargets.dtTargetRow).tbMMSI
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowCallSign(e As Object) As String
        Return DirectCast(e, dsTargets.dtTargetRow).tbCallSign
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowName(e As Object) As String
        Return DirectCast(e, dsTargets.dtTargetRow).tbName
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowDimA(e As Object) As String
        Return DirectCast(e, dsTargets.dtTargetRow).tbDim_A
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowDimB(e As Object) As String
        Return DirectCast(e, dsTargets.dtTargetRow).tbDim_B
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowDimC(e As Object) As String
        Return DirectCast(e, dsTargets.dtTargetRow).tbDim_C
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowDimD(e As Object) As String
        Return DirectCast(e, dsTargets.dtTargetRow).tbDim_D
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowShipType(e As Object) As Integer
        ' Ship type is read here as an Integer, while SetShipTypeCode writes a separate text
        ' column, ShipType.
        Return DirectCast(e, dsTargets.dtTargetRow).cmbTypeOfShip
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowCargoType(e As Object) As Integer
        Return DirectCast(e, dsTargets.dtTargetRow).cmbTypeOfCargo
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowRaim(e As Object) As Boolean
        ' Flag columns come back as Boolean, the type CheckBox.Checked takes, so they can go
        ' straight to SetChecked.
        Return DirectCast(e, dsTargets.dtTargetRow).chkRAIM
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowUnit(e As Object) As Boolean
        ' Column chkClassB_Unit pairs with the chkUnit box.
        Return DirectCast(e, dsTargets.dtTargetRow).chkClassB_Unit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowDisplay(e As Object) As Boolean
        Return DirectCast(e, dsTargets.dtTargetRow).chkClassB_Display
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowDsc(e As Object) As Boolean
        Return DirectCast(e, dsTargets.dtTargetRow).chkClassB_DSC
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowBand(e As Object) As Boolean
        Return DirectCast(e, dsTargets.dtTargetRow).chkClassB_Band
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowMsg22(e As Object) As Boolean
        Return DirectCast(e, dsTargets.dtTargetRow).chkClassB_Msg22
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowAssignedMode(e As Object) As Boolean
        Return DirectCast(e, dsTargets.dtTargetRow).chkAssignedMode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowDte(e As Object) As Boolean
        Return DirectCast(e, dsTargets.dtTargetRow).chkDTE
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowPositionXmit(e As Object) As Boolean
        ' The position, static and extended readers return the chkMsg18Xmit, chkMsg19Xmit and
        ' chkMsg24Xmit columns, in that order.
        Return DirectCast(e, dsTargets.dtTargetRow).chkMsg18Xmit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowStaticXmit(e As Object) As Boolean
        Return DirectCast(e, dsTargets.dtTargetRow).chkMsg19Xmit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowExtendedXmit(e As Object) As Boolean
        Return DirectCast(e, dsTargets.dtTargetRow).chkMsg24Xmit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowMsg14Xmit(e As Object) As Boolean
        Return DirectCast(e, dsTargets.dtTargetRow).chkMsg14Xmit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowSafetyMessage(e As Object) As String
        Return DirectCast(e, dsTargets.dtTargetRow).tbMsg14SafetyMessage
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowVendorId(e As Object) As String
        Return DirectCast(e, dsTargets.dtTargetRow).tbVendorId
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowLatitude(e As Object) As String
        ' Latitude comes back as text, the same form SetLatitude stores.
        Return DirectCast(e, dsTargets.dtTargetRow).Latitude
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowLongitude(e As Object) As String
        Return DirectCast(e, dsTargets.dtTargetRow).Longitude
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowCog(e As Object) As String
        Return DirectCast(e, dsTargets.dtTargetRow).tbCOG
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowHeading(e As Object) As String
        Return DirectCast(e, dsTargets.dtTargetRow).tbHDG
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowSog(e As Object) As String
        Return DirectCast(e, dsTargets.dtTargetRow).tbSOG
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowPositionDevice(e As Object) As Integer
        ' Position device and accuracy are Integer columns, matching the Integer that
        ' GetComboValue returns.
        Return DirectCast(e, dsTargets.dtTargetRow).cmbPositionDevice
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowPositionAccuracy(e As Object) As Integer
        Return DirectCast(e, dsTargets.dtTargetRow).cmbPositionAccuracy
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowDescription(e As Object) As String
        ' The settings readers cast to dsSettings rows instead, so passing a target row here
        ' throws InvalidCastException. The row's Tag column is returned as text.
        Return DirectCast(e, dsSettings.dtUDPsettingsRow).Tag
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowAddress(e As Object) As String
        Return DirectCast(e, dsSettings.dtUDPsettingsRow).tbIPaddress
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowPort(e As Object) As String
        ' The port comes back as text, not as a number, so a caller that needs a number must
        ' convert it.
        Return DirectCast(e, dsSettings.dtUDPsettingsRow).tbRemotePort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSettingsLatitude(e As Object) As String
        ' Initial positions come from a general-settings row, not a UDP row, and are text.
        Return DirectCast(e, dsSettings.dtGeneralSettingsRow).tbInitLatPos
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSettingsLongitude(e As Object) As String
        Return DirectCast(e, dsSettings.dtGeneralSettingsRow).tbInitLonPos
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSettingsSectorRange(e As Object) As String
        ' The initial range is text; ToRangeNumber can turn it into a Decimal, for example "5"
        ' into 5.
        Return DirectCast(e, dsSettings.dtGeneralSettingsRow).udInitRange
    End Function

    ' A target row's columns, written.

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMmsi(e As Object, o As Object)
        ' Writers take the value as Object and unbox it with DirectCast, so each needs the exact
        ' type: a String for text columns, a boxed Integer for index columns and a boxed Boolean
        ' for flags.
        DirectCast(e, dsTargets.dtTargetRow).tbMMSI = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSourceMmsi(e As Object, o As Object)
        ' Writes the ID column, which is separate from the tbMMSI column that SetMmsi writes.
        DirectCast(e, dsTargets.dtTargetRow).ID = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetImoNumber(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).tbIMO_No = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetClass(e As Object, o As Object)
        ' Writes the Type column, which is neither the ShipType column that SetShipTypeCode writes
        ' nor the cmbTypeOfShip index that SetShipType writes.
        DirectCast(e, dsTargets.dtTargetRow).Type = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCallSign(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).tbCallSign = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetShipName(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).tbName = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDimA(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).tbDim_A = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDimB(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).tbDim_B = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDimC(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).tbDim_C = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDimD(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).tbDim_D = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetShipType(e As Object, o As Object)
        ' Only a boxed Integer, such as GetComboValue's result, unboxes here; a boxed Long or
        ' Short, or a numeric string, throws.
        DirectCast(e, dsTargets.dtTargetRow).cmbTypeOfShip = DirectCast(o, Integer)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCargoType(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).cmbTypeOfCargo = DirectCast(o, Integer)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRaim(e As Object, o As Object)
        ' Needs a boxed Boolean; the value from GetChecked fits as is.
        DirectCast(e, dsTargets.dtTargetRow).chkRAIM = DirectCast(o, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUnitFlag(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).chkClassB_Unit = DirectCast(o, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDisplayFlag(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).chkClassB_Display = DirectCast(o, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDscFlag(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).chkClassB_DSC = DirectCast(o, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetBandFlag(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).chkClassB_Band = DirectCast(o, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMsg22Flag(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).chkClassB_Msg22 = DirectCast(o, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAssignedMode(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).chkAssignedMode = DirectCast(o, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDte(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).chkDTE = DirectCast(o, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetActive(e As Object, o As Object)
        ' Writes CommStateSelFlag, a Boolean; SetStoredValue writes the CommState text column
        ' beside it.
        DirectCast(e, dsTargets.dtTargetRow).CommStateSelFlag = DirectCast(o, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetStoredValue(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).CommState = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetOwnShip(e As Object, o As Object)
        ' OwnShip is written here and has no reader among these accessors.
        DirectCast(e, dsTargets.dtTargetRow).chkOwnShip = DirectCast(o, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMsg18Xmit(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).chkMsg18Xmit = DirectCast(o, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMsg19Xmit(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).chkMsg19Xmit = DirectCast(o, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMsg24Xmit(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).chkMsg24Xmit = DirectCast(o, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMsg14Xmit(e As Object, o As Object)
        ' Msg14 transmit flag, which GetRowMsg14Xmit reads back.
        DirectCast(e, dsTargets.dtTargetRow).chkMsg14Xmit = DirectCast(o, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSafetyMessage(e As Object, o As Object)
        ' The safety text is stored exactly as given; no length limit is applied here.
        DirectCast(e, dsTargets.dtTargetRow).tbMsg14SafetyMessage = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetVendorId(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).tbVendorId = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetPositionDevice(e As Object, o As Object)
        ' Same Integer rule as SetShipType; a value from GetComboValue fits.
        DirectCast(e, dsTargets.dtTargetRow).cmbPositionDevice = DirectCast(o, Integer)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetPositionAccuracy(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).cmbPositionAccuracy = DirectCast(o, Integer)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDraught(e As Object, o As Object)
        ' Draught is stored as text, the form a text box's Text gives.
        DirectCast(e, dsTargets.dtTargetRow).tbDraught = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetShipTypeCode(e As Object, o As Object)
        ' ShipType is a text column, separate from the Integer cmbTypeOfShip column that
        ' SetShipType writes.
        DirectCast(e, dsTargets.dtTargetRow).ShipType = DirectCast(o, String)
    End Sub

End Class
