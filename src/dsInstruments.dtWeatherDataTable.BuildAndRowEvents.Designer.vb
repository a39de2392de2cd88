Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtWeatherDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtWeatherRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitColumns()
            Me.columnText1 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(43084), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText1)
            Me.columnText2 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(44810), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText2)
            Me.columnText3 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(44824), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText3)
            Me.columnFlag1 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(44850), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag1)
            Me.columnFlag2 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(44870), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag2)
            Me.columnFlag3 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(44892), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag3)
            Me.columnText4 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(44906), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText4)
            Me.columnText5 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(44932), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText5)
            Me.columnFlag4 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(44958), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag4)
            Me.columnFlag5 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(44994), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag5)
            Me.columnText6 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(45038), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText6)
            Me.columnText7 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(45076), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText7)
            Me.columnFlag6 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(45116), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag6)
            Me.columnFlag7 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(45130), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag7)
            Me.columnFlag8 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(45144), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag8)
            Me.columnText8 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(45156), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText8)
            Me.columnFlag9 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(45168), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag9)
            Me.columnFlag10 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(45184), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag10)
            Me.columnFlag11 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(45200), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag11)
            Me.columnFlag12 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(45216), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag12)
            Me.columnFlag13 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(45232), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag13)
            Me.columnText9 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(18558), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText9)
            Me.columnValue = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(21924), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnFlag14 = New Global.System.Data.DataColumn(Localization.ColumnNames.C9sNMtkrno(43194), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag14)
            Me.columnFlag8.DefaultValue = CType(False,Boolean)
            Me.columnText8.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdtWeatherRow() As dtWeatherRow
            Return CType(Me.NewRow,dtWeatherRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtWeatherRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtWeatherRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtWeatherRowChanged(Me, New dtWeatherRowChangeEvent(CType(e.Row,dtWeatherRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtWeatherRowChanging(Me, New dtWeatherRowChangeEvent(CType(e.Row,dtWeatherRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtWeatherRowDeleted(Me, New dtWeatherRowChangeEvent(CType(e.Row,dtWeatherRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtWeatherRowDeleting(Me, New dtWeatherRowChangeEvent(CType(e.Row,dtWeatherRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovedtWeatherRow(ByVal row As dtWeatherRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
