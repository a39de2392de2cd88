'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtWeatherRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(60750), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbTag() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.tbTagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(60868), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.tbTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udWindSpeed() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.udWindSpeedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(60992), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.udWindSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optKnots() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optKnotsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(61128), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optKnotsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optMeters() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optMetersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(61258), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optMetersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optKM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optKMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(61390), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optKMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udRandomVar() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.udRandomVarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(61514), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.udRandomVarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udWindAngle() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.udWindAngleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(61650), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.udWindAngleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optWindAngleTrue() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optWindAngleTrueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(61786), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optWindAngleTrueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optWindAngleRelative() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optWindAngleRelativeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(61932), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optWindAngleRelativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udRandomWindShift() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.udRandomWindShiftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(62086), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.udRandomWindShiftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udWaterTemperature() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.udWaterTemperatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(62234), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.udWaterTemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optWI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optWIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(62384), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optWIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optII() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(62508), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(62632), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property strP() As String
            Get
                If Me.IsstrPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtWeather.strPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtWeather.strPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeMwd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkMWDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(62754), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkMWDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeMwv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkMWVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(62880), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkMWVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeVwRelative() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkVWRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(63006), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkVWRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeVwTrue() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkVWTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(63132), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkVWTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeMtWater() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkMTWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ResourceStrings.StringTable.GetString(63258), e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkMTWColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
