Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsTargets
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkRAIM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkRAIMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'chkRAIM' in Tabelle 'tbTargetList' weitergegeben werden"& _ 
                            ".",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkRAIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbDim_A() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbDim_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'tbDim_A' in Tabelle 'tbTargetList' weitergegeben werde"& _ 
                            "n.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbDim_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbDim_B() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbDim_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'tbDim_B' in Tabelle 'tbTargetList' weitergegeben werde"& _ 
                            "n.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbDim_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbDim_C() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbDim_CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'tbDim_C' in Tabelle 'tbTargetList' weitergegeben werde"& _ 
                            "n.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbDim_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbDim_D() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbDim_DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'tbDim_D' in Tabelle 'tbTargetList' weitergegeben werde"& _ 
                            "n.",e)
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
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'tbDestination' in Tabelle 'tbTargetList' weitergegeben"& _ 
                            " werden.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbDestinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dtpETA() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.dtpETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'dtpETA' in Tabelle 'tbTargetList' weitergegeben werden"& _ 
                            ".",e)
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
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'tbDraught' in Tabelle 'tbTargetList' weitergegeben werd"& _ 
                            "en.",e)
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
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'chkClassB_Unit' in Tabelle 'tbTargetList' weitergegeb"& _ 
                            "en werden.",e)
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
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'chkClassB_Display' in Tabelle 'tbTargetList' weitergeb"& _ 
                            "en werden.",e)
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
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'chkClassB_DSC' in Tabelle 'tbTargetList' weitergegeben "& _ 
                            "werden.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkClassB_DSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkClassB_Band() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkClassB_BandColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'chkClassB_Band' in Tabelle 'tbTargetList' weitergegebe"& _ 
                            "n werden.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkClassB_BandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkClassB_Msg22() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkClassB_Msg22Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'chkClassB_Msg22' in Tabelle 'tbTargetList' weitergegeb"& _ 
                            "en werden.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkClassB_Msg22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkAssignedMode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkAssignedModeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'chkAssignedMode' in Tabelle 'tbTargetList' weitergegeb"& _ 
                            "en werden.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkAssignedModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkDTE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkDTEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'chkDTE' in Tabelle 'tbTargetList' weitergegeben werden"& _ 
                            ".",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkDTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommStateSelFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.CommStateSelFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'CommStateSelFlag' in Tabelle 'tbTargetList' weitergea"& _ 
                            "bt werden.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.CommStateSelFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommState() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.CommStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'CommState' in Tabelle 'tbTargetList' weitergegeben wer"& _ 
                            "den.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.CommStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AIS_VersionIndicator() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.AIS_VersionIndicatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'AIS_VersionIndicator' in Tabelle 'tbTargetList' weitergeg"& _ 
                            "eben werden.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.AIS_VersionIndicatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Altitude_Sensor() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.Altitude_SensorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'Altitude_Sensor' in Tabelle 'tbTargetList' weitergegebe"& _ 
                            "n werden.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.Altitude_SensorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAR_Flags() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.SAR_FlagsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'SAR_Flags' in Tabelle 'tbTargetList' weitergegeben wer"& _ 
                            "den.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.SAR_FlagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Out_of_Position() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.Out_of_PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'Out_of_Position' in Tabelle 'tbTargetList' weitergegeb"& _ 
                            "en werden.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.Out_of_PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Virtual_Transmission() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.Virtual_TransmissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'Virtual_Transmission' in Tabelle 'tbTargetList' weitergeg"& _ 
                            "eben werden.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.Virtual_TransmissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Latitude() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.LatitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'Latitude' in Tabelle 'tbTargetList' weitergegeben werd"& _ 
                            "en.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.LatitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Longitude() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.LongitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'Longitude' in Tabelle 'tbTargetList' weitergegeben wer"& _ 
                            "den.",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.LongitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbSOG() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbSOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'tbSOG' in Tabelle 'tbTargetList' weitergegeben werden"& _ 
                            ".",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbSOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbCOG() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbCOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Wert kann nicht an Spalte 'tbCOG' in Tabelle 'tbTargetList' weitergegeben werden"& _ 
                            ".",e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbCOGColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
