Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtWeatherRow
        Inherits Global.System.Data.DataRow
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtSounderRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbTag() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.tbTagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbTag' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.tbTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udDepth() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.udDepthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udDepth' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.udDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optFeet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optFeetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFeet' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optFeetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optMeters() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optMetersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optMeters' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optMetersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optFathoms() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optFathomsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFathoms' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optFathomsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udRandomVar() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.udRandomVarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udRandomVar' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.udRandomVarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udOffset() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.udOffsetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'udOffset' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.udOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optToWaterline() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optToWaterlineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optToWaterline' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optToWaterlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optToKeel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optToKeelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optToKeel' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optToKeelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optNative() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optNativeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optNative' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optNativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optII() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optII' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optP' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property strP() As String
            Get
                If Me.IsstrPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtSounder.strPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.strPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkDBT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.chkDBTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkDBT' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.chkDBTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkDPT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.chkDPTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkDPT' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.chkDPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkDBK() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.chkDBKColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkDBK' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.chkDBKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkDBS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.chkDBSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkDBS' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.chkDBSColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
