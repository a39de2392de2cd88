' Shared helpers used by the BaseGPS tabbed document for type conversions and for reading single
' values from settings rows, WinForms controls and collections. Most helpers take an Object, cast
' it with CType to one concrete type and return one member, so passing the wrong runtime type
' throws InvalidCastException at the call. The helpers keep no state of their own. SeedRandom and
' NextRandom both use the Visual Basic runtime's random generator, so seeding should come before
' drawing values. The file also declares a private structure of label strings and an enum for
' altitude trend.
Imports BitStream

Imports System.IO.Ports
Imports System.Text
Imports System.Web
Imports System.Web.Services
Imports System.Windows.Forms

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Converts in two steps, Object to String and then String to Double, so the text is parsed
    ''' with the current culture's number format and non-numeric text throws InvalidCastException.
    ''' </summary>
    Friend Shared Function ConvertToDouble(e As Object) As Double
        Return CDbl(CStr(e))
    End Function

    ''' <summary>
    ''' Settings getters like this one cast to the general settings row and return one column as
    ''' Object, leaving any further conversion to the caller.
    ''' </summary>
    Friend Shared Function GetUseKilometers(e As Object) As Object
        Return CType(e, dsSettings.dtGeneralSettingsRow).rbKilometers
    End Function

    Friend Shared Function GetNumericText(e As Object) As Object
        Return CType(e, NumericUpDown).Text
    End Function

    Friend Shared Function ToUpperText(e As Object) As Object
        Return CStr(e).ToUpper()
    End Function

    ''' <summary>
    ''' Fix truncates toward zero: 2.7 gives 2 and -2.7 gives -2, whereas Int would give -3 for the
    ''' negative value.
    ''' </summary>
    Friend Shared Function TruncateDecimal(e As Decimal) As Decimal
        Return Fix(e)
    End Function

    ''' <summary>
    ''' Trim removes only leading and trailing spaces; inner spaces are kept.
    ''' </summary>
    Friend Shared Function TrimText(e As Object) As Object
        Return Trim(CStr(e))
    End Function

    Friend Shared Function GetDiffAge(e As Object) As Object
        Return CType(e, dsSettings.dtGeneralSettingsRow).tbDiffAge
    End Function

    Friend Shared Function GetDiffStation(e As Object) As Object
        Return CType(e, dsSettings.dtGeneralSettingsRow).tbDiffStation
    End Function

    Friend Shared Function GetSelectedTab(e As Object) As Object
        Return CType(e, TabControl).SelectedTab
    End Function

    Friend Shared Function GetTabPageText(e As Object) As Object
        Return CType(e, TabPage).Text
    End Function

    ''' <summary>
    ''' Setting Length below the current length cuts off the end, and 0 empties the builder so it
    ''' can be reused; a larger value pads the builder with null characters.
    ''' </summary>
    Friend Shared Sub SetBuilderLength(e As Object, o As Integer)
        CType(e, StringBuilder).Length = o
    End Sub

    Friend Shared Function GetListItemCount(e As Object) As Integer
        Return CType(e, ListBox.ObjectCollection).Count
    End Function

    ''' <summary>
    ''' The index must be a valid item position in the CheckedListBox, or the call throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend Shared Function GetCheckedItemState(e As Object, o As Integer) As CheckState
        Return CType(e, CheckedListBox).GetItemCheckState(o)
    End Function

    Friend Shared Function GetListItemAt(e As Object, o As Integer) As Object
        Return CType(e, ListBox.ObjectCollection)(o)
    End Function

    ''' <summary>
    ''' Randomize seeds Rnd from the system timer; without it, Rnd gives the same sequence on each
    ''' run.
    ''' </summary>
    Friend Shared Sub SeedRandom()
        Randomize()
    End Sub

    ''' <summary>
    ''' Rnd returns a Single that is at least 0 and less than 1.
    ''' </summary>
    Friend Shared Function NextRandom() As Single
        Return Rnd()
    End Function

    Friend Shared Function GetLocalDatumCode(e As Object) As Object
        Return CType(e, dsSettings.dtGeneralSettingsRow).cmbLocalDatumCode
    End Function

    Friend Shared Function GetSubdivision(e As Object) As Object
        Return CType(e, dsSettings.dtGeneralSettingsRow).tbSubdivision
    End Function

    Friend Shared Function GetLatOffset(e As Object) As Object
        Return CType(e, dsSettings.dtGeneralSettingsRow).tbLatOffset
    End Function

    Friend Shared Function GetNorthSouth(e As Object) As Object
        Return CType(e, dsSettings.dtGeneralSettingsRow).cmbNS
    End Function

    Friend Shared Function GetLonOffset(e As Object) As Object
        Return CType(e, dsSettings.dtGeneralSettingsRow).tbLonOffset
    End Function

    Friend Shared Function GetEastWest(e As Object) As Object
        Return CType(e, dsSettings.dtGeneralSettingsRow).cmbEW
    End Function

    Friend Shared Function GetAltOffset(e As Object) As Object
        Return CType(e, dsSettings.dtGeneralSettingsRow).tbAltOffset
    End Function

    Friend Shared Function GetReferenceDatumCode(e As Object) As Object
        Return CType(e, dsSettings.dtGeneralSettingsRow).cmbRefDatumCode
    End Function

    ''' <summary>
    ''' Both candidate values are already evaluated as arguments before IIf chooses one, and the
    ''' chosen value comes back boxed as Object.
    ''' </summary>
    Friend Shared Function SelectByCondition(e As Boolean, o As Object, s As Object) As Object
        Return IIf(e, o, s)
    End Function

    ''' <summary>
    ''' The &amp; operator turns both operands into strings before joining them, so 12 and "m" give
    ''' "12m".
    ''' </summary>
    Friend Shared Function ConcatenateValues(e As Object, o As Object) As Object
        Return e & o
    End Function

    Friend Shared Function ToStringValue(e As Object) As Object
        Return CStr(e)
    End Function

    Friend Shared Function GetArrayListItem(e As Object, o As Integer) As Object
        Return CType(e, ArrayList)(o)
    End Function

    Friend Shared Function IntToString(e As Integer) As Object
        Return CStr(e)
    End Function

    Friend Shared Function GetWplPathLabel(e As Object) As Object
        Return CType(e, frmMain).ToolStripStatusLabelWPLPath
    End Function

    Private Structure LabelTexts
        Public Text01 As String
        Public Text02 As String
        Public Text03 As String
        Public Text04 As String
        Public Text05 As String
        Public Text06 As String
        Public Text07 As String
        Public Text08 As String
        Public Text09 As String
        Public Text10 As String
        Public Text11 As String
        Public Text12 As String
        Public Text13 As String
        Public Text14 As String
        Public Text15 As String
        Public Text16 As String
        Public Text17 As String
        Public Text18 As String
        Public Text19 As String
        Public Text20 As String
        Public Text21 As String
        Public Text22 As String
        Public Text23 As String
        Public Text24 As String
        Public Text25 As String
        Public Text26 As String
        Public Text27 As String
        Public Text28 As String
    End Structure

#Region "Strings Variables"
    ''' <summary>
    ''' Numbering starts at 1, so an uninitialized altState variable holds 0 and matches none of the
    ''' named values.
    ''' </summary>
    Enum altState
        Climb = 1
        Level = 2
        Decent = 3
    End Enum
#End Region

End Class
