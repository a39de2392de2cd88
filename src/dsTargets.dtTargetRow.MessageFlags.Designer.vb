Partial Public Class dsTargets
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg11Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg11XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg11Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg11XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg12Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg12XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg12Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg12XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg13Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg13XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg13Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg13XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg14Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg14XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg14Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg14XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg15Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg15XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg15Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg15XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg16Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg16XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg16Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg16XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg17Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg17XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg17Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg17XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg18Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg18XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg18Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg18XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg19Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg19XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg19Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg19XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg20Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg20XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg20Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg20XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg21Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg21XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg21Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg21XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg22Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg22XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg22Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg22XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg23Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg23XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg23Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg23XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg24Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg24XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg24Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg24XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg25Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg25XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg25Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg25XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMsg26Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg26XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkMsg26Xmit_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg26XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkOffPositionInd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkOffPositionIndColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkOffPositionInd_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkOffPositionIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AtoNStatus() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTarget.AtoNStatusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_AtoNStatus_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.AtoNStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkVirtualAtonFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkVirtualAtonFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AISTargetsCreator.My.Resources.Resources.dsTargets_dtTarget_chkVirtualAtonFlag_UserDBNullValueMessage, e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkVirtualAtonFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkLinkGPS() As String
            Get
                If (Me.IschkLinkGPSNull = true) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableTarget.chkLinkGPSColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTarget.chkLinkGPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbGPS() As String
            Get
                If (Me.IscmbGPSNull = true) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableTarget.cmbGPSColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTarget.cmbGPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkNoTI() As String
            Get
                If (Me.IschkNoTINull = true) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableTarget.chkNoTIColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTarget.chkNoTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkRadarTLL() As String
            Get
                If (Me.IschkRadarTLLNull = true) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableTarget.chkRadarTLLColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTarget.chkRadarTLLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
