Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsTargets
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtScenarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtScenarioRow)
        
    End Class
    
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Pole nulowalne nie ma wartości.", e)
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
                    Throw New Global.System.Data.StrongTypingException("Pole nulowalne nie ma wartości.", e)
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
                    Throw New Global.System.Data.StrongTypingException("Pole nulowalne nie ma wartości.", e)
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
                    Throw New Global.System.Data.StrongTypingException("Pole nulowalne nie ma wartości.", e)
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
                    Throw New Global.System.Data.StrongTypingException("Pole nulowalne nie ma wartości.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbCallSignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbIMO_No() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbIMO_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Pole nulowalne nie ma wartości.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbIMO_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShipType() As String
            Get
                If Me.IsShipTypeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.ShipTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.ShipTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbTypeOfShip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.cmbTypeOfShipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Pole nulowalne nie ma wartości.", e)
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
                    Throw New Global.System.Data.StrongTypingException("Pole nulowalne nie ma wartości.", e)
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
        
    End Class
    
End Class
