Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbIntervalMessage24() As String
            Get
                Try 
                    Return CType(Me(Me.tabTarget.tbIntervalMessage24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'tbIntervalMessage24\' in Tabelle \'dtTarget\' ist d"& _ 
                            "BNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.tbIntervalMessage24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbIntervalMessage14() As String
            Get
                Try 
                    Return CType(Me(Me.tabTarget.tbIntervalMessage14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'tbIntervalMessage14\' in Tabelle \'dtTarget\' ist d"& _ 
                            "BNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.tbIntervalMessage14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbMsg14SafetyMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tabTarget.tbMsg14SafetyMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'tbMsg14SafetyMessage\' in Tabelle \'dtTarget\' ist d"& _ 
                            "BNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.tbMsg14SafetyMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbVendorId() As String
            Get
                Try 
                    Return CType(Me(Me.tabTarget.tbVendorIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'tbVendorId\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.tbVendorIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg1Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg1XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg1Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg1XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg2Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg2XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg2Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg2XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg3Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg3XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg3Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg3XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg4Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg4XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg4Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg4XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg5Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg5XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg5Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg5XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg6Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg6XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg6Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg6XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg7Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg7XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg7Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg7XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg8Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg8XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg8Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg8XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg9Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg9XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg9Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg9XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg10Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg10XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg10Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg10XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg11Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg11XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg11Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg11XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg12Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg12XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg12Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg12XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg13Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg13XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg13Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg13XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg14Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg14XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg14Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg14XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg15Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg15XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg15Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg15XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg16Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg16XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg16Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg16XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg17Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg17XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg17Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg17XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg18Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg18XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg18Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg18XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg19Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg19XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg19Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg19XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg20Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg20XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg20Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg20XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg21Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabTarget.chkMsg21XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte \'chkMsg21Xmit\' in Tabelle \'dtTarget\' ist DBNull_.", e)
                End Try
            End Get
            Set
                Me(Me.tabTarget.chkMsg21XmitColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
