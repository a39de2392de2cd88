Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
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
            Me.columnid = MyBase.Columns("id")
            Me.columntbTag = MyBase.Columns("tbTag")
            Me.columnudWindSpeed = MyBase.Columns("udWindSpeed")
            Me.columnoptKnots = MyBase.Columns("optKnots")
            Me.columnoptMeters = MyBase.Columns("optMeters")
            Me.columnoptKM = MyBase.Columns("optKM")
            Me.columnudRandomVar = MyBase.Columns("udRandomVar")
            Me.columnudWindAngle = MyBase.Columns("udWindAngle")
            Me.columnoptWindAngleTrue = MyBase.Columns("optWindAngleTrue")
            Me.columnoptWindAngleRelative = MyBase.Columns("optWindAngleRelative")
            Me.columnudRandomWindShift = MyBase.Columns("udRandomWindShift")
            Me.columnudWaterTemperature = MyBase.Columns("udWaterTemperature")
            Me.columnoptWI = MyBase.Columns("optWI")
            Me.columnoptII = MyBase.Columns("optII")
            Me.columnoptP = MyBase.Columns("optP")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columnchkMWD = MyBase.Columns("chkMWD")
            Me.columnchkMWV = MyBase.Columns("chkMWV")
            Me.columnchkVWR = MyBase.Columns("chkVWR")
            Me.columnchkVWT = MyBase.Columns("chkVWT")
            Me.columnchkMTW = MyBase.Columns("chkMTW")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
        End Sub
        
    End Class
    
End Class
