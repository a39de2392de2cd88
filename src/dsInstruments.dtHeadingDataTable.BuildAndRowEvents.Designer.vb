Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtHeadingDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtHeadingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitColumns()
            Me.columnTrains = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(43084),GetType(String),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTrains)
            Me.columndice3Destroy = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(44810),GetType(String),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndice3Destroy)
            Me.column3 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45572),GetType(String),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column3)
            Me.column4 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45594),GetType(String),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column4)
            Me.column5 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(15788),GetType(String),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column5)
            Me.column6 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45614),GetType(Boolean),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column6)
            Me.column7 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45638),GetType(Boolean),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column7)
            Me.column8 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45662),GetType(Boolean),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column8)
            Me.column9 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45686),GetType(Boolean),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column9)
            Me.column10 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45710),GetType(Boolean),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column10)
            Me.column11 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45130),GetType(Boolean),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column11)
            Me.columndiceFinishControl = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45422),GetType(Boolean),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndiceFinishControl)
            Me.column1DiceTankA = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45144),GetType(Boolean),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column1DiceTankA)
            Me.column14 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45156),GetType(String),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column14)
            Me.column15 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45740),GetType(Boolean),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column15)
            Me.column16 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45756),GetType(Boolean),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column16)
            Me.column17 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45772),GetType(Boolean),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column17)
            Me.columndicet1 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18558),GetType(String),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndicet1)
            Me.columnPlasticCTLT = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(21924),GetType(Integer),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPlasticCTLT)
            Me.column20 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(43194),GetType(Boolean),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column20)
            Me.column21 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45788),GetType(Boolean),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column21)
            Me.column22 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45812),GetType(Boolean),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column22)
            Me.columndiceReLabels = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(45828),GetType(String),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndiceReLabels)
            Me.column24 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(40872),GetType(String),Nothing,Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column24)
            SetColumnCaption(Me.column3, ResourceStrings.StringTable.GetString(45288))
            SetColumnCaption(Me.column4, ResourceStrings.StringTable.GetString(44906))
            SetColumnCaption(Me.column5, ResourceStrings.StringTable.GetString(44932))
            SetColumnCaption(Me.column6, ResourceStrings.StringTable.GetString(44958))
            SetColumnCaption(Me.column7, ResourceStrings.StringTable.GetString(44994))
            SetColumnCaption(Me.column8, ResourceStrings.StringTable.GetString(45852))
            SetColumnCaption(Me.column9, ResourceStrings.StringTable.GetString(45130))
            SetColumnCaption(Me.column10, ResourceStrings.StringTable.GetString(45168))
            SetColumnDefaultValue(Me.column1DiceTankA, False)
            SetColumnDefaultValue(Me.column14, "")
            SetColumnCaption(Me.column15, ResourceStrings.StringTable.GetString(45184))
            SetColumnCaption(Me.column16, ResourceStrings.StringTable.GetString(45200))
            SetColumnCaption(Me.column17, ResourceStrings.StringTable.GetString(45216))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdtHeadingRow() As dtHeadingRow
            Return CType(Me.NewRow,dtHeadingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtHeadingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtHeadingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtHeadingRowChanged(Me, New dtHeadingRowChangeEvent(CType(e.Row,dtHeadingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtHeadingRowChanging(Me, New dtHeadingRowChangeEvent(CType(e.Row,dtHeadingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtHeadingRowDeleted(Me, New dtHeadingRowChangeEvent(CType(e.Row,dtHeadingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtHeadingRowDeleting(Me, New dtHeadingRowChangeEvent(CType(e.Row,dtHeadingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovedtHeadingRow(ByVal row As dtHeadingRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
