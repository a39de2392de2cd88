Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsTargets
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtRouteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteID() As String
            Get
                If (Me.IsRouteIDNull = false) Then
                    Return CType(Me(Me.tabledtRoute.RouteIDColumn),String)
                Else
                    Return CType(Nothing,String)
                End If
            End Get
            Set
                Me(Me.tabledtRoute.RouteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaypointID() As String
            Get
                If (Me.IsWaypointIDNull = false) Then
                    Return CType(Me(Me.tabledtRoute.WaypointIDColumn),String)
                Else
                    Return CType(Nothing,String)
                End If
            End Get
            Set
                Me(Me.tabledtRoute.WaypointIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Latitude() As String
            Get
                If (Me.IsLatitudeNull = false) Then
                    Return CType(Me(Me.tabledtRoute.LatitudeColumn),String)
                Else
                    Return CType(Nothing,String)
                End If
            End Get
            Set
                Me(Me.tabledtRoute.LatitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Longitude() As String
            Get
                If (Me.IsLongitudeNull = false) Then
                    Return CType(Me(Me.tabledtRoute.LongitudeColumn),String)
                Else
                    Return CType(Nothing,String)
                End If
            End Get
            Set
                Me(Me.tabledtRoute.LongitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRouteIDNull() As Boolean
            Return Me.IsNull(Me.tabledtRoute.RouteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRouteIDNull()
            Me(Me.tabledtRoute.RouteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWaypointIDNull() As Boolean
            Return Me.IsNull(Me.tabledtRoute.WaypointIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWaypointIDNull()
            Me(Me.tabledtRoute.WaypointIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLatitudeNull() As Boolean
            Return Me.IsNull(Me.tabledtRoute.LatitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLatitudeNull()
            Me(Me.tabledtRoute.LatitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLongitudeNull() As Boolean
            Return Me.IsNull(Me.tabledtRoute.LongitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLongitudeNull()
            Me(Me.tabledtRoute.LongitudeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtScenarioRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScenarioID() As String
            Get
                If (Me.IsScenarioIDNull = false) Then
                    Return CType(Me(Me.tabledtScenario.ScenarioIDColumn),String)
                Else
                    Return CType(Nothing,String)
                End If
            End Get
            Set
                Me(Me.tabledtScenario.ScenarioIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TargetName() As String
            Get
                If (Me.IsTargetNameNull = false) Then
                    Return CType(Me(Me.tabledtScenario.TargetNameColumn),String)
                Else
                    Return CType(Nothing,String)
                End If
            End Get
            Set
                Me(Me.tabledtScenario.TargetNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AISobjectType() As String
            Get
                If (Me.IsAISobjectTypeNull = false) Then
                    Return CType(Me(Me.tabledtScenario.AISobjectTypeColumn),String)
                Else
                    Return CType(Nothing,String)
                End If
            End Get
            Set
                Me(Me.tabledtScenario.AISobjectTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMO() As String
            Get
                If (Me.IsIMONull = false) Then
                    Return CType(Me(Me.tabledtScenario.IMOColumn),String)
                Else
                    Return CType(Nothing,String)
                End If
            End Get
            Set
                Me(Me.tabledtScenario.IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NavStatus() As String
            Get
                If (Me.IsNavStatusNull = false) Then
                    Return CType(Me(Me.tabledtScenario.NavStatusColumn),String)
                Else
                    Return CType(Nothing,String)
                End If
            End Get
            Set
                Me(Me.tabledtScenario.NavStatusColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
