'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtOSDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg2Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg2XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg2Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg2XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg3Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg3XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg3Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg3XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg4Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg4XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg4Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg4XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg5Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg5XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg5Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg5XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg6Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg6XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg6Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg6XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg7Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg7XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg7Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg7XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg8Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg8XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg8Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg8XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg9Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg9XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg9Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg9XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg10Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg10XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg10Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg10XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg11Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg11XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg11Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg11XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg12Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg12XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg12Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg12XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg13Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg13XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg13Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg13XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg14Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg14XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg14Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg14XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg15Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg15XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg15Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg15XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg16Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg16XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg16Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg16XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg17Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg17XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg17Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg17XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg18Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg18XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg18Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg18XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg19Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg19XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg19Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg19XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg20Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg20XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg20Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg20XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg21Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg21XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg21Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg21XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg22Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg22XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg22Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg22XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg23Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg23XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg23Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg23XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg24Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg24XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg24Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg24XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg25Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg25XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg25Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg25XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg26Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkMsg26XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkMsg26Xmit ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkMsg26XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkOffPositionInd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtOSD.chkOffPositionIndColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert fŸr Spalte chkOffPositionInd ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOSD.chkOffPositionIndColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
