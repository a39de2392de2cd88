Imports System.ComponentModel
Imports System.IO.Ports

Partial Public Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    Friend Shared Function BlackColor() As Color
        Return Color.Black
    End Function

    ''' <summary>
    ''' Casts the untyped argument, so anything other than DataGridViewCellValidatingEventArgs
    ''' throws InvalidCastException instead of returning a default.
    ''' </summary>
    Friend Shared Function GetColumnIndex(ByVal e As Object) As Integer
        Return DirectCast(e, DataGridViewCellValidatingEventArgs).ColumnIndex
    End Function

    ''' <summary>
    ''' FormattedValue holds the edited cell content before it is parsed into the cell's value type.
    ''' </summary>
    Friend Shared Function GetFormattedValue(ByVal e As Object) As Object
        Return DirectCast(e, DataGridViewCellValidatingEventArgs).FormattedValue
    End Function

    Friend Shared Function ShowMessage(ByVal text As Object, ByVal caption As Object, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
        ' DirectCast lets Nothing through but throws on any non-String argument.
        Return MessageBox.Show(DirectCast(text, String), DirectCast(caption, String), buttons, icon)
    End Function

    Friend Shared Sub SetCancel(ByVal e As Object, ByVal cancel As Boolean)
        ' Works on any CancelEventArgs; during cell validation, True stops the edit from being
        ' committed.
        DirectCast(e, CancelEventArgs).Cancel = cancel
    End Sub

    <Serializable()> _
    Structure PortSettings
        Public PortName As String
        Public BaudRate As Integer
        Public DataBits As Integer
        ''' <summary>
        ''' Parity and StopBits are stored as plain integers rather than the System.IO.Ports enums.
        ''' </summary>
        Public Parity As Integer
        Public StopBits As Integer
    End Structure

End Class
