'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtHeadingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property tbTag() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.tbTagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbTag' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.tbTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property udHeading() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.udHeadingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udHeading' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.udHeadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property udMagDev() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.udMagDevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udMagDev' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.udMagDevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property udMagVar() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.udMagVarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udMagVar' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.udMagVarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property optEastVar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.optEastVarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optEastVar' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.optEastVarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property optWestVar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.optWestVarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optWestVar' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.optWestVarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property optEastDev() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.optEastDevColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optEastDev' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.optEastDevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property optWestDev() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.optWestDevColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optWestDev' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.optWestDevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property chkCopyFromSU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.chkCopyFromSUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkCopyFromSU' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.chkCopyFromSUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property optII() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.optIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optII' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.optIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property optNative() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.optNativeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optNative' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.optNativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property optP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.optPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optP' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.optPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property strP() As String
            Get
                If Me.IsstrPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtHeading.strPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.strPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property HeadingGyro() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.chkHDGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkHDG' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.chkHDGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property HeadingTrue() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.chkHDTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkHDT' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.chkHDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property HeadingMagnetic() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.chkHDMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkHDM' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.chkHDMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property tbInterval() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.tbIntervalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbInterval' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.tbIntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property cmbSelectedPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.cmbSelectedPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbSelectedPort' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.cmbSelectedPortColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
