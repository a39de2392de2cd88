Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
  Inherits Global.System.Data.DataSet
  
  Partial Public Class dtOSDRow
    Inherits Global.System.Data.DataRow
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property ID() As String
      Get
        Try 
          Return CType(Me(Me.tableAIS.IDColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'ID' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.IDColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property Type() As String
      Get
        Try 
          Return CType(Me(Me.tableAIS.TypeColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'Type' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.TypeColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property tbMMSI() As String
      Get
        Try 
          Return CType(Me(Me.tableAIS.tbMMSIColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'tbMMSI' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.tbMMSIColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property tbName() As String
      Get
        Try 
          Return CType(Me(Me.tableAIS.tbNameColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'tbName' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.tbNameColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property tbCallSign() As String
      Get
        Try 
          Return CType(Me(Me.tableAIS.tbCallSignColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'tbCallSign' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.tbCallSignColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property tbIMO_No() As String
      Get
        Try 
          Return CType(Me(Me.tableAIS.tbIMO_NoColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'tbIMO_No' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.tbIMO_NoColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property cmbTypeOfShip() As Integer
      Get
        Try 
          Return CType(Me(Me.tableAIS.cmbTypeOfShipColumn),Integer)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'cmbTypeOfShip' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.cmbTypeOfShipColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property cmbTypeOfCargo() As Integer
      Get
        Try 
          Return CType(Me(Me.tableAIS.cmbTypeOfCargoColumn),Integer)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'cmbTypeOfCargo' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.cmbTypeOfCargoColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property cmbPositionDevice() As Integer
      Get
        Return CType(Me(Me.tableAIS.cmbPositionDeviceColumn),Integer)
      End Get
      Set
        Me(Me.tableAIS.cmbPositionDeviceColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property cmbPositionAccuracy() As Integer
      Get
        Return CType(Me(Me.tableAIS.cmbPositionAccuracyColumn),Integer)
      End Get
      Set
        Me(Me.tableAIS.cmbPositionAccuracyColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property chkRAIM() As Boolean
      Get
        Try 
          Return CType(Me(Me.tableAIS.chkRAIMColumn),Boolean)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'chkRAIM' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.chkRAIMColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property tbDim_A() As String
      Get
        Try 
          Return CType(Me(Me.tableAIS.tbDim_AColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'tbDim_A' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.tbDim_AColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property tbDim_B() As String
      Get
        Try 
          Return CType(Me(Me.tableAIS.tbDim_BColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'tbDim_B' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.tbDim_BColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property tbDim_C() As String
      Get
        Try 
          Return CType(Me(Me.tableAIS.tbDim_CColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'tbDim_C' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.tbDim_CColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property tbDim_D() As String
      Get
        Try 
          Return CType(Me(Me.tableAIS.tbDim_DColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'tbDim_D' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.tbDim_DColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property tbDestination() As String
      Get
        Try 
          Return CType(Me(Me.tableAIS.tbDestinationColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'tbDestination' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.tbDestinationColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property dtpETA() As String
      Get
        Try 
          Return CType(Me(Me.tableAIS.dtpETAColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'dtpETA' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.dtpETAColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property tbDraught() As String
      Get
        Try 
          Return CType(Me(Me.tableAIS.tbDraughtColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'tbDraught' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.tbDraughtColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property chkClassB_Unit() As Boolean
      Get
        Try 
          Return CType(Me(Me.tableAIS.chkClassB_UnitColumn),Boolean)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'chkClassB_Unit' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.chkClassB_UnitColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property chkClassB_Display() As Boolean
      Get
        Try 
          Return CType(Me(Me.tableAIS.chkClassB_DisplayColumn),Boolean)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'chkClassB_Display' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.chkClassB_DisplayColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property chkClassB_DSC() As Boolean
      Get
        Try 
          Return CType(Me(Me.tableAIS.chkClassB_DSCColumn),Boolean)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'chkClassB_DSC' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.chkClassB_DSCColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property chkClassB_Band() As Boolean
      Get
        Try 
          Return CType(Me(Me.tableAIS.chkClassB_BandColumn),Boolean)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'chkClassB_Band' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.chkClassB_BandColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property chkClassB_Msg22() As Boolean
      Get
        Try 
          Return CType(Me(Me.tableAIS.chkClassB_Msg22Column),Boolean)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'chkClassB_Msg22' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.chkClassB_Msg22Column) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property chkAssignedMode() As Boolean
      Get
        Try 
          Return CType(Me(Me.tableAIS.chkAssignedModeColumn),Boolean)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'chkAssignedMode' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.chkAssignedModeColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property chkDTE() As Boolean
      Get
        Try 
          Return CType(Me(Me.tableAIS.chkDTEColumn),Boolean)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'chkDTE' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.chkDTEColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property CommStateSelFlag() As Boolean
      Get
        Try 
          Return CType(Me(Me.tableAIS.CommStateSelFlagColumn),Boolean)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("'CommStateSelFlag' column value is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tableAIS.CommStateSelFlagColumn) = value
      End Set
    End Property
    
  End Class
  
End Class
