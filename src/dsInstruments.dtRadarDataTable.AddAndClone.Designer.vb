Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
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
            Me.RadarColumn19 = MyBase.Columns(Localization.ColumnNames.GetString(43084))
            Me.RadarColumn28 = MyBase.Columns(Localization.ColumnNames.GetString(44810))
            Me.RadarColumn31 = MyBase.Columns(Localization.ColumnNames.GetString(46444))
            Me.RadarColumn35 = MyBase.Columns(Localization.ColumnNames.GetString(4234))
            Me.RadarColumn14 = MyBase.Columns(Localization.ColumnNames.GetString(46476))
            Me.RadarColumn04 = MyBase.Columns(Localization.ColumnNames.GetString(6458))
            Me.RadarColumn08 = MyBase.Columns(Localization.ColumnNames.GetString(6386))
            Me.RadarColumn29 = MyBase.Columns(Localization.ColumnNames.GetString(17992))
            Me.columncmbType = MyBase.Columns(Localization.ColumnNames.GetString(46516))
            Me.RadarColumn34 = MyBase.Columns(Localization.ColumnNames.GetString(46534))
            Me.RadarColumn26 = MyBase.Columns(Localization.ColumnNames.GetString(17542))
            Me.columnudCPADistance = MyBase.Columns(Localization.ColumnNames.GetString(46550))
            Me.RadarColumn21 = MyBase.Columns(Localization.ColumnNames.GetString(46580))
            Me.RadarColumn03 = MyBase.Columns(Localization.ColumnNames.GetString(46602))
            Me.RadarColumn23 = MyBase.Columns(Localization.ColumnNames.GetString(46624))
            Me.RadarColumn25 = MyBase.Columns(Localization.ColumnNames.GetString(40648))
            Me.RadarColumn01 = MyBase.Columns(Localization.ColumnNames.GetString(46648))
            Me.RadarColumn10 = MyBase.Columns(Localization.ColumnNames.GetString(46670))
            Me.RadarColumn18 = MyBase.Columns(Localization.ColumnNames.GetString(46694))
            Me.RadarColumn12 = MyBase.Columns(Localization.ColumnNames.GetString(46712))
            Me.RadarColumn30 = MyBase.Columns(Localization.ColumnNames.GetString(45130))
            Me.RadarColumn09 = MyBase.Columns(Localization.ColumnNames.GetString(45144))
            Me.columnstrP = MyBase.Columns(Localization.ColumnNames.GetString(45156))
            Me.columnchkTLL = MyBase.Columns(Localization.ColumnNames.GetString(446))
            Me.RadarColumn02 = MyBase.Columns(Localization.ColumnNames.GetString(420))
            Me.RadarColumn05 = MyBase.Columns(Localization.ColumnNames.GetString(18558))
            Me.RadarColumn33 = MyBase.Columns(Localization.ColumnNames.GetString(21924))
            Me.RadarColumn27 = MyBase.Columns(Localization.ColumnNames.GetString(43194))
            Me.RadarColumn17 = MyBase.Columns(Localization.ColumnNames.GetString(7088))
            Me.RadarColumn06 = MyBase.Columns(Localization.ColumnNames.GetString(7072))
            Me.RadarColumn36 = MyBase.Columns(Localization.ColumnNames.GetString(46726))
            Me.RadarColumn16 = MyBase.Columns(Localization.ColumnNames.GetString(46780))
            Me.RadarColumn11 = MyBase.Columns(Localization.ColumnNames.GetString(46834))
            Me.RadarColumn07 = MyBase.Columns(Localization.ColumnNames.GetString(46860))
            Me.RadarColumn32 = MyBase.Columns(Localization.ColumnNames.GetString(46884))
            Me.RadarColumn22 = MyBase.Columns(Localization.ColumnNames.GetString(46926))
        End Sub
        
    End Class
    
End Class
