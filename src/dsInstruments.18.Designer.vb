Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtRadarDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtRadarRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtRadarRowDeleting As dtRadarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtRadarRowDeleted As dtRadarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtRadarRow(ByVal row As dtRadarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtRadarRow( _
                    ByVal ID As String,  _
                    ByVal tbTag As String,  _
                    ByVal udTargetNumber As String,  _
                    ByVal tbName As String,  _
                    ByVal chkReferenceTarget As Boolean,  _
                    ByVal DegreesInputBox1 As String,  _
                    ByVal DegreesInputBox2 As String,  _
                    ByVal cmbStatus As Integer,  _
                    ByVal cmbType As Integer,  _
                    ByVal dtpUTC As String,  _
                    ByVal udUTCOffset As String,  _
                    ByVal udCPADistance As String,  _
                    ByVal udCPATime As String,  _
                    ByVal udBearing As String,  _
                    ByVal cmbBearing As Integer,  _
                    ByVal udCourse As String,  _
                    ByVal cmbCourse As Integer,  _
                    ByVal udDistance As String,  _
                    ByVal udSpeed As String,  _
                    ByVal optRA As Boolean,  _
                    ByVal optII As Boolean,  _
                    ByVal optP As Boolean,  _
                    ByVal strP As String,  _
                    ByVal chkTLL As Boolean,  _
                    ByVal chkTTM As Boolean,  _
                    ByVal tbInterval As String,  _
                    ByVal cmbSelectedPort As Integer,  _
                    ByVal chkCheckSum As Boolean,  _
                    ByVal chkLinkGPS As String,  _
                    ByVal cmbGPS As String,  _
                    ByVal OwnVesselDegreesInputBox1 As String,  _
                    ByVal OwnVesselDegreesInputBox2 As String,  _
                    ByVal udOwnCourse As String,  _
                    ByVal udOwnSpeed As String,  _
                    ByVal chkOwnVesselLinkGPS As String,  _
                    ByVal cmbOwnVesselGPS As String) As dtRadarRow
            Dim rowdtRadarRow As dtRadarRow = CType(Me.NewRow,dtRadarRow)
            Dim columnValuesArray() As Object = New Object() {ID, tbTag, udTargetNumber, tbName, chkReferenceTarget, DegreesInputBox1, DegreesInputBox2, cmbStatus, cmbType, dtpUTC, udUTCOffset, udCPADistance, udCPATime, udBearing, cmbBearing, udCourse, cmbCourse, udDistance, udSpeed, optRA, optII, optP, strP, chkTLL, chkTTM, tbInterval, cmbSelectedPort, chkCheckSum, chkLinkGPS, cmbGPS, OwnVesselDegreesInputBox1, OwnVesselDegreesInputBox2, udOwnCourse, udOwnSpeed, chkOwnVesselLinkGPS, cmbOwnVesselGPS}
            rowdtRadarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRadarRow)
            Return rowdtRadarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRadarDataTable = CType(MyBase.Clone,dtRadarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRadarDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.RadarColumn19 = MyBase.Columns("ID")
            Me.RadarColumn28 = MyBase.Columns("tbTag")
            Me.RadarColumn31 = MyBase.Columns("udTargetNumber")
            Me.RadarColumn35 = MyBase.Columns("tbName")
            Me.RadarColumn14 = MyBase.Columns("chkReferenceTarget")
            Me.RadarColumn04 = MyBase.Columns("DegreesInputBox1")
            Me.RadarColumn08 = MyBase.Columns("DegreesInputBox2")
            Me.RadarColumn29 = MyBase.Columns("cmbStatus")
            Me.columncmbType = MyBase.Columns("cmbType")
            Me.RadarColumn34 = MyBase.Columns("dtpUTC")
            Me.RadarColumn26 = MyBase.Columns("udUTCOffset")
            Me.columnudCPADistance = MyBase.Columns("udCPADistance")
            Me.RadarColumn21 = MyBase.Columns("udCPATime")
            Me.RadarColumn03 = MyBase.Columns("udBearing")
            Me.RadarColumn23 = MyBase.Columns("cmbBearing")
            Me.RadarColumn25 = MyBase.Columns("udCourse")
            Me.RadarColumn01 = MyBase.Columns("cmbCourse")
            Me.RadarColumn10 = MyBase.Columns("udDistance")
            Me.RadarColumn18 = MyBase.Columns("udSpeed")
            Me.RadarColumn12 = MyBase.Columns("optRA")
            Me.RadarColumn30 = MyBase.Columns("optII")
            Me.RadarColumn09 = MyBase.Columns("optP")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columnchkTLL = MyBase.Columns("chkTLL")
            Me.RadarColumn02 = MyBase.Columns("chkTTM")
            Me.RadarColumn05 = MyBase.Columns("tbInterval")
            Me.RadarColumn33 = MyBase.Columns("cmbSelectedPort")
            Me.RadarColumn27 = MyBase.Columns("chkCheckSum")
            Me.RadarColumn17 = MyBase.Columns("chkLinkGPS")
            Me.RadarColumn06 = MyBase.Columns("cmbGPS")
            Me.RadarColumn36 = MyBase.Columns("OwnVesselDegreesInputBox1")
            Me.RadarColumn16 = MyBase.Columns("OwnVesselDegreesInputBox2")
            Me.RadarColumn11 = MyBase.Columns("udOwnCourse")
            Me.RadarColumn07 = MyBase.Columns("udOwnSpeed")
            Me.RadarColumn32 = MyBase.Columns("chkOwnVesselLinkGPS")
            Me.RadarColumn22 = MyBase.Columns("cmbOwnVesselGPS")
        End Sub
        
    End Class
    
End Class
