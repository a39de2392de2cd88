Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtGeneralSettingsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbLocalDatumCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.cmbLocalDatumCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'cmbLocalDatumCode' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.cmbLocalDatumCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbSubdivision() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.tbSubdivisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'tbSubdivision' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.tbSubdivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbRefDatumCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.cmbRefDatumCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'cmbRefDatumCode' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.cmbRefDatumCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbLatOffset() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.tbLatOffsetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'tbLatOffset' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.tbLatOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbNS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.cmbNSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'cmbNS' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.cmbNSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbLonOffset() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.tbLonOffsetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'tbLonOffset' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.tbLonOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbEW() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.cmbEWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'cmbEW' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.cmbEWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbAltOffset() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.tbAltOffsetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'tbAltOffset' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.tbAltOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbLogFilePath() As String
            Get
                If Me.IstbLogFilePathNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDtGeneralSettings.tbLogFilePathColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDtGeneralSettings.tbLogFilePathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udCCMaxVelocity() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.udCCMaxVelocityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'udCCMaxVelocity' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.udCCMaxVelocityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udCCMaxAltitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.udCCMaxAltitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'udCCMaxAltitude' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.udCCMaxAltitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udCCMaxRudder() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.udCCMaxRudderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'udCCMaxRudder' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.udCCMaxRudderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udInitRange() As String
            Get
                If Me.IsudInitRangeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDtGeneralSettings.udInitRangeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDtGeneralSettings.udInitRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbInitLatPos() As String
            Get
                If Me.IstbInitLatPosNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDtGeneralSettings.tbInitLatPosColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDtGeneralSettings.tbInitLatPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbInitLonPos() As String
            Get
                If Me.IstbInitLonPosNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDtGeneralSettings.tbInitLonPosColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDtGeneralSettings.tbInitLonPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rbSaveAlways() As String
            Get
                If Me.IsrbSaveAlwaysNull Then
                    Return Global.AISTargetsCreator.My.Resources.Resources.YES
                Else
                    Return CType(Me(Me.tableDtGeneralSettings.rbSaveAlwaysColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDtGeneralSettings.rbSaveAlwaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rbSaveNever() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.rbSaveNeverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'rbSaveNever' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.rbSaveNeverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rbSaveAsk() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.rbSaveAskColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'rbSaveAsk' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.rbSaveAskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkLogDateTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.chkLogDateTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'chkLogDateTime' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.chkLogDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkLogObjectID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.chkLogObjectIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'chkLogObjectID' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.chkLogObjectIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkLogPort() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.chkLogPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'chkLogPort' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.chkLogPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkNGW1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtGeneralSettings.chkNGW1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten in der Spalte 'chkNGW1' sind nicht vom Typ 'System.String'.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtGeneralSettings.chkNGW1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbNGW1Port() As String
            Get
                If Me.IscmbNGW1PortNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDtGeneralSettings.cmbNGW1PortColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDtGeneralSettings.cmbNGW1PortColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
