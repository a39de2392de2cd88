Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    
    Partial Public Class dtOSDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommState() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.CommStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''cmbCommState''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.CommStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AIS_VersionIndicator() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.AIS_VersionIndicatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''chkMsg5VersionIndicator''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.AIS_VersionIndicatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Altitude_Sensor() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.Altitude_SensorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''CmbAltitude_Sensor''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.Altitude_SensorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAR_Flags() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.SAR_FlagsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''chkMsg1SARFlags''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.SAR_FlagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Out_of_Position() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.Out_of_PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''chkMsg1OutofPosition''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.Out_of_PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Virtual_Transmission() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.Virtual_TransmissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''chkMsg1VirtualTransmission''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.Virtual_TransmissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Latitude() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.LatitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbLatitude''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.LatitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Longitude() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.LongitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbLongitude''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.LongitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbSOG() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.tbSOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbSOG''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.tbSOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbCOG() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.tbCOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbCOG''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.tbCOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbHDG() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.tbHDGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbHDG''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.tbHDGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbROT() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.tbROTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbRot''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.tbROTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbAltitude() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.tbAltitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbAltitude''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.tbAltitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbNavStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.cmbNavStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''cmbNavStatus''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.cmbNavStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkSpecManInd() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkSpecManIndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''chkSpecManInd''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkSpecManIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkOwnShip() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkOwnShipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''chkOwnShip''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkOwnShipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbSelectedPort() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.cmbSelectedPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''cmbSelectedPort''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.cmbSelectedPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbInterval1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.tbInterval1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbInterval1''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.tbInterval1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbInterval2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.tbInterval2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbInterval2''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.tbInterval2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbIntervalMessage18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.tbIntervalMessage18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbIntervalMessage18''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.tbIntervalMessage18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbIntervalMessage19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.tbIntervalMessage19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbIntervalMessage19''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.tbIntervalMessage19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbIntervalMessage24() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.tbIntervalMessage24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbIntervalMessage24''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.tbIntervalMessage24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbIntervalMessage14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.tbIntervalMessage14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbIntervalMessage14''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.tbIntervalMessage14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbMsg14SafetyMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.tbMsg14SafetyMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbMsg14SafetyMessage''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.tbMsg14SafetyMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbVendorId() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.tbVendorIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''tbVendorId''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.tbVendorIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg1Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg1XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error retrievin"& _ 
                            "g value from column ''chkMsg1Xmit''', type Object.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg1XmitColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
