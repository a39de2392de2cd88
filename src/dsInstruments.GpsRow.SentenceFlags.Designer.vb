Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GpsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GllEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkGLLColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'chkGLL' de la tabla 'dtGPS'. No es Boolean.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkGLLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RmcEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkRMCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'chkRMC' de la tabla 'dtGPS'. No es Boolean.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkRMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VtgEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkVTGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'chkVTG' de la tabla 'dtGPS'. No es Boolean.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkVTGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZdaEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkZDAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'chkZDA' de la tabla 'dtGPS'. No es Boolean.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkZDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GgaEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkGGAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'chkGGA' de la tabla 'dtGPS'. No es Boolean.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkGGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GsaEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkGSAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'chkGSA' de la tabla 'dtGPS'. No es Boolean.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkGSAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GsvEnabled() As String
            Get
                If Me.IschkGSVNull = true Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.chkGSVColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.chkGSVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XteEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkXTEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'chkXTE' de la tabla 'dtGPS'. No es Boolean.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkXTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RmbEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkRMBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'chkRMB' de la tabla 'dtGPS'. No es Boolean.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkRMBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DtmEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkDTMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'chkDTM' de la tabla 'dtGPS'. No es Boolean.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkDTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkCheckSum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'chkCheckSum' de la tabla 'dtGPS'. No es Boolean.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkCheckSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbGLLmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbGLLmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'cmbGLLmode' de la tabla 'dtGPS'. No es Integer.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbGLLmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbRMCmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbRMCmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'cmbRMCmode' de la tabla 'dtGPS'. No es Integer.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbRMCmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbVTGmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbVTGmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'cmbVTGmode' de la tabla 'dtGPS'. No es Integer.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbVTGmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbGGAmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbGGAmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'cmbGGAmode' de la tabla 'dtGPS'. No es Integer.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbGGAmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbXTEmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbXTEmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'cmbXTEmode' de la tabla 'dtGPS'. No es Integer.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbXTEmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbRMBmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbRMBmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'cmbRMBmode' de la tabla 'dtGPS'. No es Integer.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbRMBmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'cmbStatus' de la tabla 'dtGPS'. No es Integer.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error en el valor de la columna 'Description' de la tabla 'dtGPS'. No es String.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udPosUpdate() As String
            Get
                If Me.IsudPosUpdateNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtGPS.udPosUpdateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.udPosUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lblScenarioRoute() As String
            Get
                If Me.IslblScenarioRouteNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtGPS.lblScenarioRouteColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.lblScenarioRouteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDNull()
            Me(Me.tabledtGPS.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDegreesInputBox1Null() As Boolean
            Return Me.IsNull(Me.tabledtGPS.DegreesInputBox1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDegreesInputBox1Null()
            Me(Me.tabledtGPS.DegreesInputBox1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDegreesInputBox2Null() As Boolean
            Return Me.IsNull(Me.tabledtGPS.DegreesInputBox2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDegreesInputBox2Null()
            Me(Me.tabledtGPS.DegreesInputBox2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbCourseNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.tbCourseColumn)
        End Function
        
    End Class
    
End Class
