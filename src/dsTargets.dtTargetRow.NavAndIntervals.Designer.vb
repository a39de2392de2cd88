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
        Public Property tbHDG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.tbHDGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbHDG' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.tbHDGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbROT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.tbROTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbROT' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.tbROTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbAltitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.tbAltitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbAltitude' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.tbAltitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbNavStatus() As String
            Get
                If (Me.IscmbNavStatusNull = false) Then
                    Return CType(Me(Me.tableDtTarget.cmbNavStatusColumn),String)
                Else
                    Return CType(Nothing,String)
                End If
            End Get
            Set
                Me(Me.tableDtTarget.cmbNavStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkSpecManInd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.chkSpecManIndColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkSpecManInd' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.chkSpecManIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkOwnShip() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.chkOwnShipColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkOwnShip' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.chkOwnShipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbSelectedPort() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.cmbSelectedPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbSelectedPort' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.cmbSelectedPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbInterval1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.tbInterval1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbInterval1' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.tbInterval1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbInterval2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.tbInterval2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbInterval2' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.tbInterval2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbIntervalMessage18() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.tbIntervalMessage18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbIntervalMessage18' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.tbIntervalMessage18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbIntervalMessage19() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.tbIntervalMessage19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbIntervalMessage19' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.tbIntervalMessage19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbIntervalMessage24() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.tbIntervalMessage24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbIntervalMessage24' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.tbIntervalMessage24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbIntervalMessage14() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.tbIntervalMessage14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbIntervalMessage14' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.tbIntervalMessage14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbMsg14SafetyMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.tbMsg14SafetyMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbMsg14SafetyMessage' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.tbMsg14SafetyMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbVendorId() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.tbVendorIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbVendorId' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.tbVendorIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg1Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.chkMsg1XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkMsg1Xmit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.chkMsg1XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg2Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.chkMsg2XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkMsg2Xmit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.chkMsg2XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg3Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.chkMsg3XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkMsg3Xmit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.chkMsg3XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg4Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.chkMsg4XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkMsg4Xmit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.chkMsg4XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg5Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.chkMsg5XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkMsg5Xmit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.chkMsg5XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg6Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.chkMsg6XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkMsg6Xmit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.chkMsg6XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg7Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.chkMsg7XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkMsg7Xmit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.chkMsg7XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg8Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.chkMsg8XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkMsg8Xmit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.chkMsg8XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg9Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.chkMsg9XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkMsg9Xmit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.chkMsg9XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg10Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtTarget.chkMsg10XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkMsg10Xmit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTarget.chkMsg10XmitColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
