Imports System
Imports System.Data
Imports System.Xml

Partial Public Class dsInstruments
    Inherits DataSet
    
    Partial Public Class dtRadarRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.cmbTypeColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(72934), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.cmbTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dtpUTC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.dtpUTCColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(73058), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.dtpUTCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udUTCOffset() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.udUTCOffsetColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(73180), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.udUTCOffsetColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udCPADistance() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.udCPADistanceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(73312), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.udCPADistanceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udCPATime() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.udCPATimeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(73448), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.udCPATimeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udBearing() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.udBearingColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(73576), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.udBearingColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbBearing() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.cmbBearingColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(73704), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.cmbBearingColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udCourse() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.udCourseColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(73834), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.udCourseColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbCourse() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.cmbCourseColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(73960), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.cmbCourseColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udDistance() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.udDistanceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(74088), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.udDistanceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udSpeed() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.udSpeedColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(74218), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.udSpeedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optRA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.optRAColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(74342), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.optRAColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optII() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.optIIColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(74462), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.optIIColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.optPColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(74582), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.optPColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property strP() As String
            Get
                If (Me.IsstrPNull = false) Then 
                    Return CType(Me(Me.tabledtRadar.strPColumn),String)
                Else 
                    Return String.Empty
                End If
            End Get
            Set
                Me(Me.tabledtRadar.strPColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkTLL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.chkTLLColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(74700), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.chkTLLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkTTM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.chkTTMColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(74822), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.chkTTMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbInterval() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.tbIntervalColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(74944), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.tbIntervalColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbSelectedPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.cmbSelectedPortColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(75074), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.cmbSelectedPortColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkCheckSum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.chkCheckSumColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(Localization.ColumnNames.GetString(75214), e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.chkCheckSumColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkLinkGPS() As String
            Get
                If (Me.IschkLinkGPSNull = false) Then 
                    Return CType(Me(Me.tabledtRadar.chkLinkGPSColumn),String)
                Else 
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tabledtRadar.chkLinkGPSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbGPS() As String
            Get
                If (Me.IscmbGPSNull = false) Then 
                    Return CType(Me(Me.tabledtRadar.cmbGPSColumn),String)
                Else 
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tabledtRadar.cmbGPSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OwnVesselDegreesInputBox1() As String
            Get
                If (Me.IsOwnVesselDegreesInputBox1Null = false) Then 
                    Return CType(Me(Me.tabledtRadar.OwnVesselDegreesInputBox1Column),String)
                Else 
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tabledtRadar.OwnVesselDegreesInputBox1Column) = value
            End Set
        End Property
    End Class
    
End Class
