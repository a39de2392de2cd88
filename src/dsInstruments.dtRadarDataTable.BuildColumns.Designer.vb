Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRadarDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtRadarRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.RadarColumn19 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(43084), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn19)
            Me.RadarColumn28 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(44810), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn28)
            Me.RadarColumn31 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46444), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn31)
            Me.RadarColumn35 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(4234), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn35)
            Me.RadarColumn14 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46476), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn14)
            Me.RadarColumn04 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(6458), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn04)
            Me.RadarColumn08 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(6386), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn08)
            Me.RadarColumn29 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(17992), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn29)
            Me.RadarColumn13 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46516), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn13)
            Me.RadarColumn34 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46534), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn34)
            Me.RadarColumn26 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(17542), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn26)
            Me.RadarColumn15 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46550), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn15)
            Me.RadarColumn21 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46580), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn21)
            Me.RadarColumn03 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46602), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn03)
            Me.RadarColumn23 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46624), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn23)
            Me.RadarColumn25 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(40648), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn25)
            Me.RadarColumn01 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46648), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn01)
            Me.RadarColumn10 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46670), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn10)
            Me.RadarColumn18 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46694), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn18)
            Me.RadarColumn12 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46712), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn12)
            Me.RadarColumn30 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(45130), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn30)
            Me.RadarColumn09 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(45144), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn09)
            Me.RadarColumn20 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(45156), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn20)
            Me.RadarColumn24 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(446), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn24)
            Me.RadarColumn02 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(420), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn02)
            Me.RadarColumn05 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(18558), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn05)
            Me.RadarColumn33 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(21924), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn33)
            Me.RadarColumn27 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(43194), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn27)
            Me.RadarColumn17 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(7088), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn17)
            Me.RadarColumn06 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(7072), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn06)
            Me.RadarColumn36 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46726), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn36)
            Me.RadarColumn16 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46780), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn16)
            Me.RadarColumn11 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46834), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn11)
            Me.RadarColumn07 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46860), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn07)
            Me.RadarColumn32 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46884), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn32)
            Me.RadarColumn22 = New Global.System.Data.DataColumn(Localization.ColumnNames.GetString(46926), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RadarColumn22)
            Me.RadarColumn31.DefaultValue = CType(Localization.ColumnNames.GetString(8184),String)
            Me.RadarColumn04.DefaultValue = CType(Localization.ColumnNames.GetString(8048),String)
            Me.RadarColumn08.DefaultValue = CType(Localization.ColumnNames.GetString(8082),String)
            Me.RadarColumn34.DefaultValue = CType(Localization.ColumnNames.GetString(43246),String)
            Me.RadarColumn26.DefaultValue = CType(Localization.ColumnNames.GetString(8184),String)
            Me.RadarColumn25.Caption = Localization.ColumnNames.GetString(46602)
            Me.RadarColumn01.Caption = Localization.ColumnNames.GetString(46624)
            Me.RadarColumn10.Caption = Localization.ColumnNames.GetString(46602)
            Me.RadarColumn18.Caption = Localization.ColumnNames.GetString(46602)
            Me.RadarColumn12.Caption = Localization.ColumnNames.GetString(45116)
            Me.RadarColumn09.DefaultValue = CType(False,Boolean)
            Me.RadarColumn20.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdtRadarRow() As dtRadarRow
            Return CType(Me.NewRow,dtRadarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRadarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRadarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtRadarRowChanged(Me, New dtRadarRowChangeEvent(CType(e.Row,dtRadarRow), e.Action))
        End Sub
        
    End Class
    
End Class
