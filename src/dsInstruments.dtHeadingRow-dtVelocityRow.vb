' Gives typed access to the cells of rows in two tables of the dsInstruments DataSet. The
' dtHeadingRow members clear or test single columns by writing DBNull or calling DataRow.IsNull,
' and they reach the columns through the row's tableudHeading reference. The dtVelocityRow
' properties read and write columns of tabledtVelocity through the DataRow indexer, casting each
' cell to String or Boolean on read. Reading a null cell raises StrongTypingException, except for
' strP, which gives back an empty string. Callers that may meet null cells should test the column
' with DataRow.IsNull or a matching IsXNull helper before reading a typed property.
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtHeadingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Marks udHeadingM as missing by storing DBNull rather than Nothing or an empty string, so
        ''' that IsNull checks on this column return True afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetudHeadingMNull()
            ' Writing through the row indexer goes through the normal DataRow edit path, so column
            ' change events and constraints on the table apply to this assignment.
            Me(Me.tableudHeading.udHeadingMColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks for a stored DBNull, not for an empty string, so a cell holding "" counts as not
        ''' null here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsudROTNull() As Boolean
            ' The column object comes from the tableudHeading field rather than a name lookup,
            ' which keeps the check tied to the table this row belongs to.
            Return Me.IsNull(Me.tableudHeading.udROTColumn)
        End Function
        
        ''' <summary>
        ''' Clears udROT the same way SetudHeadingMNull clears udHeadingM; afterwards IsudROTNull
        ''' returns True until a value is written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetudROTNull()
            ' DBNull is the only value that DataRow.IsNull treats as missing, so IsudROTNull
            ' depends on this assignment.
            Me(Me.tableudHeading.udROTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtVelocityRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed wrapper over the ID cell. Reading never returns Nothing: a null cell makes the
        ''' getter throw, so check for null first when a row may lack an ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As String
            Get
                Try 
                    ' CType from DBNull.Value to String throws InvalidCastException, and that
                    ' exception is what signals the null case here.
                    Return CType(Me(Me.tabledtVelocity.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Wraps the cast failure so that callers see a data-typing error naming both
                    ' the column and the table, with the original exception kept as the inner
                    ' exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does no conversion of its own; the DataRow indexer checks the value
                ' against the column's type and may reject it.
                Me(Me.tabledtVelocity.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern as ID. For example, a new row whose tbTag was never set holds DBNull,
        ''' so the getter throws StrongTypingException instead of returning an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbTag() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.tbTagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbTag' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.tbTagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The speed, offset, trip and total values are kept as text, so any numeric parsing or
        ''' unit handling falls to the code that reads them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udWaterSpeedLong() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.udWaterSpeedLongColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udWaterSpeedLong' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.udWaterSpeedLongColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter throws for a null cell exactly as udWaterSpeedLong does, so a caller filling
        ''' a display from a partly loaded row must test each of these columns first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udGroundSpeedLong() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.udGroundSpeedLongColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udGroundSpeedLong' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.udGroundSpeedLongColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' udOffset is string-typed like the speed columns, so a value such as "1.5" is stored
        ''' exactly as it is written, with no numeric checking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udOffset() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.udOffsetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udOffset' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.udOffsetColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each property casts only the one column it reads, so a null in another column of the
        ''' same row does not affect this getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udSternSpeedGround() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.udSternSpeedGroundColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udSternSpeedGround' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.udSternSpeedGroundColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The null cell is detected only when the cast fails. Nothing checks IsNull first, unlike
        ''' the strP getter below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udWaterSpeedTrans() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.udWaterSpeedTransColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udWaterSpeedTrans' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.udWaterSpeedTransColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writing Nothing here goes to the DataRow indexer unchanged; how the column stores it is
        ''' decided by the DataRow, not by this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udGroundSpeedTrans() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.udGroundSpeedTransColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udGroundSpeedTrans' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.udGroundSpeedTransColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter does not check for an empty string, so "" is stored as an empty value and
        ''' later reads return it without throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udSternSpeedWater() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.udSternSpeedWaterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udSternSpeedWater' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.udSternSpeedWaterColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' udTrip and udTotal follow the same read and write path as the speed columns above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udTrip() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.udTripColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udTrip' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.udTripColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter throws StrongTypingException when the cell is null, so zero and missing stay
        ''' distinct only as long as callers keep them distinct.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.udTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udTotal' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.udTotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' optNative is a Boolean column, so a read cannot report "unset". A null cell throws
        ''' instead of returning False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optNative() As Boolean
            Get
                Try 
                    ' CType from DBNull.Value to Boolean throws InvalidCastException, which the
                    ' Catch below turns into StrongTypingException.
                    Return CType(Me(Me.tabledtVelocity.optNativeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optNative' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.optNativeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading and writing work the same way as optNative. Nothing here keeps the option
        ''' columns mutually exclusive, so any combination of True values can be stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optII() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.optIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optII' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.optIIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads optP with the same Boolean cast. A null cell throws rather than defaulting to
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.optPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optP' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.optPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike every other property here, strP treats a null cell as empty instead of throwing.
        ''' Reading null gives "", and writing that "" back stores an empty string, so the cell no
        ''' longer tests as null afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property strP() As String
            Get
                ' Checking IsstrPNull before the cast avoids the InvalidCastException that the
                ' other getters rely on to detect a null cell.
                If Me.IsstrPNull Then
                    Return String.Empty
                Else
                    ' This branch is reached only when the cell is not DBNull, so the cast to
                    ' String is expected to succeed.
                    Return CType(Me(Me.tabledtVelocity.strPColumn),String)
                End If
            End Get
            Set
                ' The setter has no null handling of its own, so restoring DBNull has to be done
                ' separately from assigning an empty string.
                Me(Me.tabledtVelocity.strPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
