Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtWeatherDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtWeatherRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtWeatherRowChanged As dtWeatherRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtWeatherRowDeleting As dtWeatherRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtWeatherRowDeleted As dtWeatherRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtWeatherRow(ByVal row As dtWeatherRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtWeatherRow( _
                    ByVal ID As String,  _
                    ByVal tbTag As String,  _
                    ByVal udWindSpeed As String,  _
                    ByVal optKnots As Boolean,  _
                    ByVal optMeters As Boolean,  _
                    ByVal optKM As Boolean,  _
                    ByVal udRandomVar As String,  _
                    ByVal udWindAngle As String,  _
                    ByVal optWindAngleTrue As Boolean,  _
                    ByVal optWindAngleRelative As Boolean,  _
                    ByVal udRandomWindShift As String,  _
                    ByVal udWaterTemperature As String,  _
                    ByVal optWI As Boolean,  _
                    ByVal optII As Boolean,  _
                    ByVal optP As Boolean,  _
                    ByVal strP As String,  _
                    ByVal chkMWD As Boolean,  _
                    ByVal chkMWV As Boolean,  _
                    ByVal chkVWR As Boolean,  _
                    ByVal chkVWT As Boolean,  _
                    ByVal chkMTW As Boolean,  _
                    ByVal tbInterval As String,  _
                    ByVal cmbSelectedPort As Integer,  _
                    ByVal chkCheckSum As Boolean) As dtWeatherRow
            Dim rowdtWeatherRow As dtWeatherRow = CType(Me.NewRow,dtWeatherRow)
            Dim columnValuesArray() As Object = New Object() {ID, tbTag, udWindSpeed, optKnots, optMeters, optKM, udRandomVar, udWindAngle, optWindAngleTrue, optWindAngleRelative, udRandomWindShift, udWaterTemperature, optWI, optII, optP, strP, chkMWD, chkMWV, chkVWR, chkVWT, chkMTW, tbInterval, cmbSelectedPort, chkCheckSum}
            rowdtWeatherRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtWeatherRow)
            Return rowdtWeatherRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtWeatherDataTable = CType(MyBase.Clone,dtWeatherDataTable)
            cln.InitColumns2
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtWeatherDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns2()
            Me.columnid = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(43084))
            Me.columntbTag = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(44810))
            Me.columnudWindSpeed = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(44824))
            Me.columnoptKnots = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(44850))
            Me.columnoptMeters = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(44870))
            Me.columnoptKM = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(44892))
            Me.columnudRandomVar = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(44906))
            Me.columnudWindAngle = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(44932))
            Me.columnoptWindAngleTrue = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(44958))
            Me.columnoptWindAngleRelative = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(44994))
            Me.columnudRandomWindShift = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(45038))
            Me.columnudWaterTemperature = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(45076))
            Me.columnoptWI = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(45116))
            Me.columnoptII = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(45130))
            Me.columnoptP = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(45144))
            Me.columnstrP = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(45156))
            Me.columnchkMWD = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(45168))
            Me.columnchkMWV = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(45184))
            Me.columnchkVWR = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(45200))
            Me.columnchkVWT = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(45216))
            Me.columnchkMTW = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(45232))
            Me.columntbInterval = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(18558))
            Me.columncmbSelectedPort = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(21924))
            Me.columnchkCheckSum = MyBase.Columns(Localization.ColumnNames.C9sNMtkrno(43194))
        End Sub
        
    End Class
    
End Class
