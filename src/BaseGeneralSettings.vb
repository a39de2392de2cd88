' The general settings document (no file of the first commit held it), opened by frmMain's
' SaveGeneralSettings. It edits the one general-settings row (dsSettings.dtGeneralSettings,
' BridgeUtilities.GeneralSettingsTable), whose columns are named after the controls that edit them: one control
' per column, made from the column's name (chk: CheckBox, rb: RadioButton, cmb: ComboBox,
' ud: NumericUpDown, else TextBox). An edit goes straight into the row, so the settings file holds it
' the next time the settings are saved.
Public Class BaseGeneralSettings
    Inherits TD.SandDock.UserTabbedDocument

    ' Radio buttons that choose one of a kind share a group.
    Private Shared ReadOnly RadioGroups As String()() = {
        New String() {"rbMagVarEast", "rbMagVarWest"},
        New String() {"rbNauticalMiles", "rbKilometers"},
        New String() {"rbVersion220", "rbVersion230"},
        New String() {"rbSaveAlways", "rbSaveNever", "rbSaveAsk"},
        New String() {"rbUTCReal", "rbUTCTweaked"},
        New String() {"rbChannelA", "rbChannelB", "rbChannelAlternate"}}

    Friend WithEvents tlpSettings As TableLayoutPanel
    Private _row As dsSettings.dtGeneralSettingsRow

    Public Sub New()
        Dim group As FlowLayoutPanel
        Dim editor As Control

        _row = CType(AisInstrumentData.BridgeUtilities.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)

        tlpSettings = New TableLayoutPanel()
        tlpSettings.Name = "tlpSettings"
        tlpSettings.Dock = DockStyle.Fill
        tlpSettings.AutoScroll = True
        tlpSettings.ColumnCount = 2
        tlpSettings.ColumnStyles.Add(New ColumnStyle(SizeType.AutoSize))
        tlpSettings.ColumnStyles.Add(New ColumnStyle(SizeType.AutoSize))

        For Each column As DataColumn In _row.Table.Columns
            editor = MakeEditor(column.ColumnName)
            If TypeOf editor Is RadioButton Then
                group = FindRadioGroup(column.ColumnName)
                group.Controls.Add(editor)
            Else
                tlpSettings.Controls.Add(New Label() With {.Text = column.ColumnName, .AutoSize = True, .Anchor = AnchorStyles.Left})
                tlpSettings.Controls.Add(editor)
            End If
        Next

        Me.Controls.Add(tlpSettings)
    End Sub

    ''' <summary>The control that shows and edits one column of the row, named after the column.</summary>
    Private Function MakeEditor(ByVal columnName As String) As Control
        Dim value As String = If(_row.IsNull(columnName), "", CStr(_row(columnName)))
        Dim editor As Control

        If columnName.StartsWith("chk") Then
            Dim check As New CheckBox()
            check.Checked = (value = CStr(True))
            AddHandler check.CheckedChanged, AddressOf OnCheckedChanged
            editor = check
        ElseIf columnName.StartsWith("rb") Then
            Dim radio As New RadioButton()
            radio.Text = columnName
            radio.AutoSize = True
            radio.Checked = (value = CStr(True))
            AddHandler radio.CheckedChanged, AddressOf OnCheckedChanged
            editor = radio
        ElseIf columnName.StartsWith("ud") Then
            Dim number As New NumericUpDown()
            number.Minimum = -1000000
            number.Maximum = 1000000
            number.Value = CDec(Val(value))
            AddHandler number.ValueChanged, AddressOf OnValueChanged
            editor = number
        Else
            If columnName.StartsWith("cmb") Then
                editor = New ComboBox()
            Else
                editor = New TextBox()
            End If
            editor.Text = value
            editor.Width = 200
            AddHandler editor.TextChanged, AddressOf OnFieldTextChanged
        End If

        editor.Name = columnName
        Return editor
    End Function

    ''' <summary>The panel that holds the radio button's group, added to the layout with its first member.</summary>
    Private Function FindRadioGroup(ByVal columnName As String) As FlowLayoutPanel
        For Each names As String() In RadioGroups
            If Array.IndexOf(names, columnName) >= 0 Then
                Dim group As FlowLayoutPanel = CType(tlpSettings.Controls("grp" & names(0)), FlowLayoutPanel)
                If group Is Nothing Then
                    group = New FlowLayoutPanel() With {.Name = "grp" & names(0), .AutoSize = True}
                    tlpSettings.Controls.Add(New Label())
                    tlpSettings.Controls.Add(group)
                End If
                Return group
            End If
        Next
        Return Nothing
    End Function

    Private Sub OnCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        _row(CType(sender, Control).Name) = CStr(CType(sender, Object).Checked)
    End Sub

    Private Sub OnValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        _row(CType(sender, Control).Name) = CStr(CType(sender, NumericUpDown).Value)
    End Sub

    Private Sub OnFieldTextChanged(ByVal sender As Object, ByVal e As EventArgs)
        _row(CType(sender, Control).Name) = CType(sender, Control).Text
    End Sub

End Class
