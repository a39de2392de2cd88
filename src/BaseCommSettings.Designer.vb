<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    Public Sub New()
        InitializeComponent()
    End Sub

    'Overrides Dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkHandShakingRTS As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnReload As System.Windows.Forms.Button
    Friend WithEvents dgvCommSettings As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvUDP As System.Windows.Forms.DataGridView
    Friend WithEvents DtUDPaddressTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSettings As AISTargetsCreator.dsSettings
    Friend WithEvents DtUDPsettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSettings1 As AISTargetsCreator.dsSettings
    Friend WithEvents DtUDPsettingsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtUDPsettingsBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents TagDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbIPaddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbLocalPortDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbRemotePortDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbTTL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PortName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BaudRate As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataBits As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Parity As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents StopBits As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
