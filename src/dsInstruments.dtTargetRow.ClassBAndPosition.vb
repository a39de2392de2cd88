' Exposes the columns of one dtTarget row as typed properties: several flags as Boolean, and
' communication state, version, position, motion, navigation, port and interval values as String.
' Each getter reads the row's storage through a DataColumn object held by tableTarget, converts
' the Object it gets back with CType, and turns a failed conversion into a StrongTypingException
' that names the column and table. Each setter writes the value straight back through the same
' DataRow indexer. The properties share no state beyond the row itself, so they can be called in
' any order. Reading a column that holds DBNull always throws rather than returning a default.
Option Strict Off

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Boolean view of chkClassB_BandColumn. Like every property below, it indexes the row by
        ''' DataColumn object rather than by name, so the column's name plays no part in the lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkClassB_Band() As Boolean
            Get
                ' The Try wraps only the conversion. An unset column holds DBNull.Value, which
                ' CType cannot turn into a Boolean, so the InvalidCastException is how an empty
                ' field is detected.
                Try 
                    ' The indexer returns Object, and with Option Strict Off CType does the
                    ' conversion at run time. For example, a stored True comes back as True, while
                    ' DBNull.Value throws into the Catch below.
                    Return CType(Me(Me.tableTarget.chkClassB_BandColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' The caught exception becomes the inner exception, so the underlying
                    ' conversion failure stays visible. Callers therefore catch
                    ' StrongTypingException, not InvalidCastException. The message says DBNull for
                    ' any InvalidCastException raised by the cast.
                    Throw New Global.System.Data.StrongTypingException("The value for column chkClassB_Band in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigns through the DataRow indexer, which applies the column's type checks,
                ' constraints, change events and row-state tracking. The property adds no
                ' validation of its own.
                Me(Me.tableTarget.chkClassB_BandColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write pattern as chkClassB_Band, applied to chkClassB_Msg22Column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkClassB_Msg22() As Boolean
            Get
                Try 
                    ' A Boolean cast again, so a row whose flag was never written fails here
                    ' rather than reading as False.
                    Return CType(Me(Me.tableTarget.chkClassB_Msg22Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkClassB_Msg22 in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing False stores a real value, which is different from leaving the column
                ' DBNull. Only a stored value lets the getter succeed.
                Me(Me.tableTarget.chkClassB_Msg22Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag over chkAssignedModeColumn, with the same DBNull handling as the two flags
        ''' above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkAssignedMode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkAssignedModeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' The column name inside the message text is a fixed string. It must stay in
                    ' step with the column used in the cast above.
                    Throw New Global.System.Data.StrongTypingException("The value for column chkAssignedMode in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkAssignedModeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name differs from its column. DteFlag reads and writes chkDTEColumn, and
        ''' the error text names chkDTE, so search by the column name when tracing this exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DteFlag() As Boolean
            Get
                Try 
                    ' Reads chkDTEColumn, not a column named DteFlag.
                    Return CType(Me(Me.tableTarget.chkDTEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkDTE in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes the same chkDTEColumn that the getter reads, so a round trip
                ' stays consistent despite the differing names.
                Me(Me.tableTarget.chkDTEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last Boolean property in this part of the class. The remaining properties all cast
        ''' to String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommStateSelFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.CommStateSelFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CommStateSelFlag in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.CommStateSelFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First String-typed property. CType from DBNull.Value to String also raises
        ''' InvalidCastException, so an unset CommState throws StrongTypingException instead of
        ''' returning Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommState() As String
            Get
                Try 
                    ' The column is stored as Object, and the value is returned as text with no
                    ' trimming or parsing.
                    Return CType(Me(Me.tableTarget.CommStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CommState in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                ' Any string is accepted here. Whether it fits the column is left to the DataRow
                ' indexer.
                Me(Me.tableTarget.CommStateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for AIS_VersionIndicatorColumn, following the same cast-and-rethrow
        ''' pattern as CommState.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AIS_VersionIndicator() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.AIS_VersionIndicatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column AIS_VersionIndicator in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.AIS_VersionIndicatorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for Altitude_SensorColumn. The value is held as text, not as a number or
        ''' enum.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Altitude_Sensor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.Altitude_SensorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Altitude_Sensor in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.Altitude_SensorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for SAR_FlagsColumn. Although several flags live in this column, they
        ''' are stored as a single string, and no bit or character splitting happens here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAR_Flags() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.SAR_FlagsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column SAR_Flags in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.SAR_FlagsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for Out_of_PositionColumn. Unlike the chk properties above, it is typed
        ''' as text rather than Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Out_of_Position() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.Out_of_PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Out_of_Position in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.Out_of_PositionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for Virtual_TransmissionColumn, with the same
        ''' DBNull-to-StrongTypingException conversion on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Virtual_Transmission() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.Virtual_TransmissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Virtual_Transmission in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.Virtual_TransmissionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Latitude is kept as text. There is no numeric parsing, hemisphere handling or range
        ''' check, so whatever string was written is returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Latitude() As String
            Get
                Try 
                    ' Worked case: if the Latitude column holds DBNull.Value, this CType throws
                    ' InvalidCastException, and the Catch rethrows it as StrongTypingException
                    ' with the text naming column Latitude in table dtTarget.
                    Return CType(Me(Me.tableTarget.LatitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Latitude in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored verbatim. Converting it to a coordinate is the reader's job.
                Me(Me.tableTarget.LatitudeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Longitude behaves exactly like Latitude: a text value, no validation, and an exception
        ''' when the column is unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Longitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.LongitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Longitude in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.LongitudeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The public name is SpeedOverGround, but the backing column is tbSOGColumn, and the error
        ''' message refers to tbSOG.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpeedOverGround() As String
            Get
                Try 
                    ' Reads tbSOGColumn and returns its text unchanged.
                    Return CType(Me(Me.tableTarget.tbSOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbSOG in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the same tbSOGColumn that the getter reads.
                Me(Me.tableTarget.tbSOGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CourseOverGround is backed by tbCOGColumn. Errors name tbCOG, not the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseOverGround() As String
            Get
                Try 
                    ' Reads tbCOGColumn as a String.
                    Return CType(Me(Me.tableTarget.tbCOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbCOG in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbCOGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Heading is backed by tbHDGColumn. The exception message names tbHDG.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Heading() As String
            Get
                Try 
                    ' Returns the text stored in tbHDGColumn without any numeric interpretation.
                    Return CType(Me(Me.tableTarget.tbHDGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbHDG in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbHDGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Here the property name matches its column, tbROTColumn, with the same String cast and
        ''' DBNull handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbROT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbROTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbROT in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbROTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for tbAltitudeColumn. It is separate from Altitude_Sensor above, and the
        ''' two columns are read and written independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbAltitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbAltitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbAltitude in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbAltitudeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the navigation status as a string. Nothing here maps it to a list index or code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbNavStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.cmbNavStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column cmbNavStatus in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.cmbNavStatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Despite the chk prefix, this property is typed String and casts to String. Callers must
        ''' handle it as text, not as a Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkSpecManInd() As String
            Get
                Try 
                    ' A stored Boolean would come back as its text form through the run-time
                    ' CType, while DBNull.Value still throws.
                    Return CType(Me(Me.tableTarget.chkSpecManIndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkSpecManInd in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkSpecManIndColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' chkOwnShip is also String-typed, unlike the Boolean chk properties near the top, and
        ''' uses the same read and write pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkOwnShip() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkOwnShipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkOwnShip in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkOwnShipColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stores the selected port as text. No check is made here that the port exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbSelectedPort() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.cmbSelectedPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column cmbSelectedPort in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.cmbSelectedPortColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of two plain interval columns, held as text. Neither property converts its value
        ''' to a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbInterval1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbInterval1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbInterval1 in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbInterval1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second interval column. It is independent of tbInterval1 in both storage and exception
        ''' handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbInterval2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbInterval2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbInterval2 in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbInterval2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Interval text in tbIntervalMessage18Column. The getter throws StrongTypingException
        ''' while the column is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbIntervalMessage18() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbIntervalMessage18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbIntervalMessage18 in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbIntervalMessage18Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last accessor in this part of dtTargetRow. tbIntervalMessage19Column uses the same
        ''' cast-and-rethrow getter and direct-write setter as every property above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbIntervalMessage19() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbIntervalMessage19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column tbIntervalMessage19 in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the interval string straight into the row, with no conversion or range
                ' check.
                Me(Me.tableTarget.tbIntervalMessage19Column) = value
            End Set
        End Property
        
    End Class
    
End Class
