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

    Friend WithEvents _groupBoxOne As System.Windows.Forms.GroupBox
    Friend WithEvents _targetsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents _targetsDataSet As AISTargetsCreator.dsTargets
    Friend WithEvents _targetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _addClassAButton As System.Windows.Forms.Button
    Friend WithEvents _deleteButton As System.Windows.Forms.Button
    Friend WithEvents _editButton As System.Windows.Forms.Button
    Friend WithEvents _addClassBButton As System.Windows.Forms.Button
    Friend WithEvents _groupBoxThree As System.Windows.Forms.GroupBox
    Friend WithEvents _helpToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents _createTargetsButton As System.Windows.Forms.Button
    Friend WithEvents _selectedPortComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _filterGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _portLabel As System.Windows.Forms.Label
    Friend WithEvents _portParametersLabel As System.Windows.Forms.Label
    Friend WithEvents _unselectAllButton As System.Windows.Forms.Button
    Friend WithEvents _selectAllButton As System.Windows.Forms.Button

    Friend WithEvents _selectCheckColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _imoNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _typeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _nameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _shipTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _targetsGridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _firstMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _secondMenuItem As System.Windows.Forms.ToolStripMenuItem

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
