Imports System.Xml

Partial Public Class dsInstruments
    Inherits DataSet
    
    Partial Public Class dtOSDRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AtoNStatus() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOSD.AtoNStatusColumn),Byte)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.C9sNMtkrno(85922), e)
                End Try
            End Get
            Set
                Me(Me.tableOSD.AtoNStatusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkVirtualAtonFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOSD.chkVirtualAtonFlagColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.C9sNMtkrno(86048), e)
                End Try
            End Get
            Set
                Me(Me.tableOSD.chkVirtualAtonFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkLinkGPS() As String
            Get
                If (Me.IschkLinkGPSNull = false) Then
                    Return CType(Me(Me.tableOSD.chkLinkGPSColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableOSD.chkLinkGPSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbGPS() As String
            Get
                If (Me.IscmbGPSNull = false) Then
                    Return CType(Me(Me.tableOSD.cmbGPSColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableOSD.cmbGPSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkNoTI() As String
            Get
                If (Me.IschkNoTINull = false) Then
                    Return CType(Me(Me.tableOSD.chkNoTIColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableOSD.chkNoTIColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkOSD() As String
            Get
                If (Me.IschkOSDNull = false) Then
                    Return CType(Me(Me.tableOSD.chkOSDColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableOSD.chkOSDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkVDO() As String
            Get
                If (Me.IschkVDONull = false) Then
                    Return CType(Me(Me.tableOSD.chkVDOColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableOSD.chkVDOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbDWT() As String
            Get
                If (Me.IstbDWTNull = false) Then
                    Return CType(Me(Me.tableOSD.tbDWTColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableOSD.tbDWTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbDOB() As String
            Get
                If (Me.IstbDOBNull = false) Then
                    Return CType(Me(Me.tableOSD.tbDOBColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableOSD.tbDOBColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbFlag() As String
            Get
                If (Me.IstbFlagNull = false) Then
                    Return CType(Me(Me.tableOSD.tbFlagColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableOSD.tbFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableOSD.IDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDNull()
            Me(Me.tableOSD.IDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableOSD.TypeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTypeNull()
            Me(Me.tableOSD.TypeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbMMSINull() As Boolean
            Return Me.IsNull(Me.tableOSD.tbMMSIColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettbMMSINull()
            Me(Me.tableOSD.tbMMSIColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbNameNull() As Boolean
            Return Me.IsNull(Me.tableOSD.tbNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettbNameNull()
            Me(Me.tableOSD.tbNameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbCallSignNull() As Boolean
            Return Me.IsNull(Me.tableOSD.tbCallSignColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettbCallSignNull()
            Me(Me.tableOSD.tbCallSignColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbIMO_NoNull() As Boolean
            Return Me.IsNull(Me.tableOSD.tbIMO_NoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettbIMO_NoNull()
            Me(Me.tableOSD.tbIMO_NoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscmbTypeOfShipNull() As Boolean
            Return Me.IsNull(Me.tableOSD.cmbTypeOfShipColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcmbTypeOfShipNull()
            Me(Me.tableOSD.cmbTypeOfShipColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscmbTypeOfCargoNull() As Boolean
            Return Me.IsNull(Me.tableOSD.cmbTypeOfCargoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcmbTypeOfCargoNull()
            Me(Me.tableOSD.cmbTypeOfCargoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschkRAIMNull() As Boolean
            Return Me.IsNull(Me.tableOSD.chkRAIMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchkRAIMNull()
            Me(Me.tableOSD.chkRAIMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbDim_ANull() As Boolean
            Return Me.IsNull(Me.tableOSD.tbDim_AColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettbDim_ANull()
            Me(Me.tableOSD.tbDim_AColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbDim_BNull() As Boolean
            Return Me.IsNull(Me.tableOSD.tbDim_BColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettbDim_BNull()
            Me(Me.tableOSD.tbDim_BColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbDim_CNull() As Boolean
            Return Me.IsNull(Me.tableOSD.tbDim_CColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettbDim_CNull()
            Me(Me.tableOSD.tbDim_CColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbDim_DNull() As Boolean
            Return Me.IsNull(Me.tableOSD.tbDim_DColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettbDim_DNull()
            Me(Me.tableOSD.tbDim_DColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbDestinationNull() As Boolean
            Return Me.IsNull(Me.tableOSD.tbDestinationColumn)
        End Function
        
    End Class
    
End Class
