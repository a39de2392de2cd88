' Declares the WithEvents control fields of a tabbed document for choosing targets, plus pairs of
' overridable Friend accessors that read and replace its DsTargets1 dataset, TargetsBindingSource
' and ToolTip1. Because the accessors are Overridable, a derived class can supply its own dataset,
' binding source or tooltip.
Partial Class BaseSelectTargets
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Being WithEvents, any Handles clause on these fields follows whatever control is assigned,
    ''' and detaches from the previous one when the field is reassigned.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvTargets As System.Windows.Forms.DataGridView
    Friend WithEvents btnAddClassA As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnAddClassB As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCreateTargets As System.Windows.Forms.Button
    Friend WithEvents cmbSelectedPort As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPortParameters As System.Windows.Forms.Label
    Friend WithEvents btnUnselectAll As System.Windows.Forms.Button
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents mnuTargetsGrid As System.Windows.Forms.ContextMenuStrip

    Friend Overridable Function GetTargetsDataSet() As dsTargets
        Return DsTargets1
    End Function

    Friend Overridable Sub SetTargetsDataSet(ByVal value As dsTargets)
        ' This only swaps the field; nothing here rebinds TargetsBindingSource to the new dataset.
        DsTargets1 = value
    End Sub

    Friend Overridable Function GetTargetBindingSource() As System.Windows.Forms.BindingSource
        Return TargetsBindingSource
    End Function

    Friend Overridable Sub SetTargetBindingSource(ByVal value As System.Windows.Forms.BindingSource)
        TargetsBindingSource = value
    End Sub

    Friend Overridable Function GetHelpToolTip() As System.Windows.Forms.ToolTip
        Return ToolTip1
    End Function

    Friend Overridable Sub SetHelpToolTip(ByVal value As System.Windows.Forms.ToolTip)
        ToolTip1 = value
    End Sub
End Class
