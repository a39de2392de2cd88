<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BaseSelectTargets
    Inherits TD.SandDock.UserTabbedDocument

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents DsTargets1 As AISTargetsCreator.dsTargets
    Friend WithEvents TargetsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    Friend WithEvents chkSelectColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents tbIMONoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "Global Variables"
    Private _selectedRowIndex As Integer
    Public _selectedImoNumber As String

    Private _currentTarget As String

    Private TargetId As Integer
    Private _messageCount As Integer
    Private _rowIndex As Integer
    Private _rowLimit As Integer
    Private _changedCount As Integer
    Private _skippedCount As Integer
    Private _classBRecordCount As Integer
    Private _extendedRecordCount As Integer
    Private _errorCount As Integer

    Private _arrClassAIMONumbers As ArrayList
#End Region

End Class
