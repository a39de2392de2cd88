Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ID in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Type in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbMMSI() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbMMSIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbMMSI in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbMMSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbName in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbCallSign() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbCallSignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbCallSign in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbCallSignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImoNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbIMO_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbIMO_No in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbIMO_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbTypeOfShip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.cmbTypeOfShipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column cmbTypeOfShip in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.cmbTypeOfShipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbTypeOfCargo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.cmbTypeOfCargoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column cmbTypeOfCargo in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.cmbTypeOfCargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbPositionDevice() As Integer
            Get
                Return CType(Me(Me.tabledtTarget.cmbPositionDeviceColumn),Integer)
            End Get
            Set
                Me(Me.tabledtTarget.cmbPositionDeviceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbPositionAccuracy() As Integer
            Get
                Return CType(Me(Me.tabledtTarget.cmbPositionAccuracyColumn),Integer)
            End Get
            Set
                Me(Me.tabledtTarget.cmbPositionAccuracyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkRAIM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkRAIMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkRAIM in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkRAIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DimensionA() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbDim_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbDim_A in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbDim_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DimensionB() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbDim_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbDim_B in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbDim_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DimensionC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbDim_CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbDim_C in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbDim_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DimensionD() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbDim_DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbDim_D in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbDim_DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbDestination() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbDestinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbDestination in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbDestinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Eta() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.dtpETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column dtpETA in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.dtpETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbDraught() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbDraughtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbDraught in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbDraughtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkClassB_Unit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkClassB_UnitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkClassB_Unit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkClassB_UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkClassB_Display() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkClassB_DisplayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkClassB_Display in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkClassB_DisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkClassB_DSC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkClassB_DSCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkClassB_DSC in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkClassB_DSCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
