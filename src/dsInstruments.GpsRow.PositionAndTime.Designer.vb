'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GpsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DegreesInputBox1() As String
            Get
                If Me.IsDegreesInputBox1Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.DegreesInputBox1Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.DegreesInputBox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DegreesInputBox2() As String
            Get
                If Me.IsDegreesInputBox2Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.DegreesInputBox2Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.DegreesInputBox2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbCourse() As String
            Get
                If Me.IstbCourseNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbCourseColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbCourseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbVelocity() As String
            Get
                If Me.IstbVelocityNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbVelocityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbVelocityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbAltitude() As String
            Get
                If Me.IstbAltitudeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbAltitudeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbAltitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateTimePicker2() As String
            Get
                If Me.IsDateTimePicker2Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.DateTimePicker2Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.DateTimePicker2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateTimePicker1() As String
            Get
                If Me.IsDateTimePicker1Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.DateTimePicker1Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.DateTimePicker1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udUTCOffset() As String
            Get
                If Me.IsudUTCOffsetNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.udUTCOffsetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.udUTCOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbMagVar() As String
            Get
                If Me.IstbMagVarNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbMagVarColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbMagVarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lblEW() As String
            Get
                If Me.IslblEWNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.lblEWColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.lblEWColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class dtOSDDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtOSDRow)
        
    End Class
    
End Class
