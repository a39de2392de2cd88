Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtUDPsettingsRow
        Inherits Global.System.Data.DataRow
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtStateSettingsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property strAppsToRestore() As String
            Get
                If Me.IsstrAppsToRestoreNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtStateSettings.strAppsToRestoreColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtStateSettings.strAppsToRestoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsstrAppsToRestoreNull() As Boolean
            Return Me.IsNull(Me.tabledtStateSettings.strAppsToRestoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetstrAppsToRestoreNull()
            Me(Me.tabledtStateSettings.strAppsToRestoreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtGenericCommSettingsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkHandShakingRTS() As String
            Get
                If Me.IschkHandShakingRTSNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGenericCommSettings.chkHandShakingRTSColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGenericCommSettings.chkHandShakingRTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrentPortIndex() As String
            Get
                If Me.IsCurrentPortIndexNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGenericCommSettings.CurrentPortIndexColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGenericCommSettings.CurrentPortIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschkHandShakingRTSNull() As Boolean
            Return Me.IsNull(Me.tabledtGenericCommSettings.chkHandShakingRTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchkHandShakingRTSNull()
            Me(Me.tabledtGenericCommSettings.chkHandShakingRTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCurrentPortIndexNull() As Boolean
            Return Me.IsNull(Me.tabledtGenericCommSettings.CurrentPortIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCurrentPortIndexNull()
            Me(Me.tabledtGenericCommSettings.CurrentPortIndexColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtUDPaddressTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tag() As String
            Get
                If Me.IsTagNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPaddressTable.TagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPaddressTable.TagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RemoteIPaddress() As String
            Get
                If Me.IsRemoteIPaddressNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPaddressTable.RemoteIPaddressColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPaddressTable.RemoteIPaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocalPort() As String
            Get
                If Me.IsLocalPortNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPaddressTable.LocalPortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPaddressTable.LocalPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RemotePort() As String
            Get
                If Me.IsRemotePortNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPaddressTable.RemotePortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPaddressTable.RemotePortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTagNull() As Boolean
            Return Me.IsNull(Me.tabledtUDPaddressTable.TagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTagNull()
            Me(Me.tabledtUDPaddressTable.TagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRemoteIPaddressNull() As Boolean
            Return Me.IsNull(Me.tabledtUDPaddressTable.RemoteIPaddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRemoteIPaddressNull()
            Me(Me.tabledtUDPaddressTable.RemoteIPaddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLocalPortNull() As Boolean
            Return Me.IsNull(Me.tabledtUDPaddressTable.LocalPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLocalPortNull()
            Me(Me.tabledtUDPaddressTable.LocalPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRemotePortNull() As Boolean
            Return Me.IsNull(Me.tabledtUDPaddressTable.RemotePortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRemotePortNull()
            Me(Me.tabledtUDPaddressTable.RemotePortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
