Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.ComponentModel.DesignerCategory("code"),  _
 Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.Design.HelpKeyword("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlRoot("dsTargets")>  _
Partial Public Class dsTargets
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedTableSchema")>  _
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTargetRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me.column1 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43084)), Global.System.Data.DataColumn)
            Me.column2 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(22910)), Global.System.Data.DataColumn)
            Me.column3 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(1338)), Global.System.Data.DataColumn)
            Me.column4 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(4234)), Global.System.Data.DataColumn)
            Me.column5 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(4160)), Global.System.Data.DataColumn)
            Me.column6 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(22804)), Global.System.Data.DataColumn)
            Me.column7 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(23086)), Global.System.Data.DataColumn)
            Me.column8 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(4004)), Global.System.Data.DataColumn)
            Me.column9 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(2730)), Global.System.Data.DataColumn)
            Me.column10 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(2082)), Global.System.Data.DataColumn)
            Me.column11 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(2192)), Global.System.Data.DataColumn)
            Me.column12 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(950)), Global.System.Data.DataColumn)
            Me.column13 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43520)), Global.System.Data.DataColumn)
            Me.column14 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43538)), Global.System.Data.DataColumn)
            Me.column15 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43556)), Global.System.Data.DataColumn)
            Me.column16 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43574)), Global.System.Data.DataColumn)
            Me.column17 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(724)), Global.System.Data.DataColumn)
            Me.column18 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(596)), Global.System.Data.DataColumn)
            Me.column19 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(1088)), Global.System.Data.DataColumn)
            Me.column20 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43592)), Global.System.Data.DataColumn)
            Me.column21 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43624)), Global.System.Data.DataColumn)
            Me.column22 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43662)), Global.System.Data.DataColumn)
            Me.column23 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43692)), Global.System.Data.DataColumn)
            Me.column24 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43724)), Global.System.Data.DataColumn)
            Me.column25 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43758)), Global.System.Data.DataColumn)
            Me.column26 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(10096)), Global.System.Data.DataColumn)
            Me.column27 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43792)), Global.System.Data.DataColumn)
            Me.column28 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43828)), Global.System.Data.DataColumn)
            Me.column29 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43850)), Global.System.Data.DataColumn)
            Me.column30 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43894)), Global.System.Data.DataColumn)
            Me.column31 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43928)), Global.System.Data.DataColumn)
            Me.column32 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43950)), Global.System.Data.DataColumn)
            Me.column33 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(43984)), Global.System.Data.DataColumn)
            Me.column34 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(6774)), Global.System.Data.DataColumn)
            Me.column35 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(6736)), Global.System.Data.DataColumn)
            Me.column36 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(6614)), Global.System.Data.DataColumn)
            Me.column37 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(6666)), Global.System.Data.DataColumn)
            Me.column38 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(6520)), Global.System.Data.DataColumn)
            Me.column39 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(5500)), Global.System.Data.DataColumn)
            Me.column40 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(17848)), Global.System.Data.DataColumn)
            Me.column41 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(6318)), Global.System.Data.DataColumn)
            Me.column42 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(5514)), Global.System.Data.DataColumn)
            Me.column43 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(894)), Global.System.Data.DataColumn)
            Me.column44 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(21924)), Global.System.Data.DataColumn)
            Me.column45 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44028)), Global.System.Data.DataColumn)
            Me.column46 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44054)), Global.System.Data.DataColumn)
            Me.column47 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(11152)), Global.System.Data.DataColumn)
            Me.column48 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(11194)), Global.System.Data.DataColumn)
            Me.column49 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(11068)), Global.System.Data.DataColumn)
            Me.column50 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(11110)), Global.System.Data.DataColumn)
            Me.column51 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44080)), Global.System.Data.DataColumn)
            Me.column52 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(9912)), Global.System.Data.DataColumn)
            Me.column53 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(5444)), Global.System.Data.DataColumn)
            Me.column54 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44124)), Global.System.Data.DataColumn)
            Me.column55 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44150)), Global.System.Data.DataColumn)
            Me.column56 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44176)), Global.System.Data.DataColumn)
            Me.column57 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(6848)), Global.System.Data.DataColumn)
            Me.column58 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44202)), Global.System.Data.DataColumn)
            Me.column59 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44228)), Global.System.Data.DataColumn)
            Me.column60 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44254)), Global.System.Data.DataColumn)
            Me.column61 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44280)), Global.System.Data.DataColumn)
            Me.column62 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44306)), Global.System.Data.DataColumn)
            Me.column63 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44334)), Global.System.Data.DataColumn)
            Me.column64 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44362)), Global.System.Data.DataColumn)
            Me.column65 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44390)), Global.System.Data.DataColumn)
            Me.column66 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(9702)), Global.System.Data.DataColumn)
            Me.column67 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44418)), Global.System.Data.DataColumn)
            Me.column68 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44446)), Global.System.Data.DataColumn)
            Me.column69 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44474)), Global.System.Data.DataColumn)
            Me.column70 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(9790)), Global.System.Data.DataColumn)
            Me.column71 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(9746)), Global.System.Data.DataColumn)
            Me.column72 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44502)), Global.System.Data.DataColumn)
            Me.column73 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44530)), Global.System.Data.DataColumn)
            Me.column74 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44558)), Global.System.Data.DataColumn)
            Me.column75 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44586)), Global.System.Data.DataColumn)
            Me.column76 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(9834)), Global.System.Data.DataColumn)
            Me.column77 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44614)), Global.System.Data.DataColumn)
            Me.column78 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44642)), Global.System.Data.DataColumn)
            Me.column79 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44670)), Global.System.Data.DataColumn)
            Me.column80 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44708)), Global.System.Data.DataColumn)
            Me.column81 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(44732)), Global.System.Data.DataColumn)
            Me.column82 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(7088)), Global.System.Data.DataColumn)
            Me.column83 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(7072)), Global.System.Data.DataColumn)
            Me.column84 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(5350)), Global.System.Data.DataColumn)
            Me.column85 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(93258)), Global.System.Data.DataColumn)
            Me.column86 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(93284)), Global.System.Data.DataColumn)
            Me.column87 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(93310)), Global.System.Data.DataColumn)
            Me.column88 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(93342)), Global.System.Data.DataColumn)
            Me.column89 = CType(Me.GetColumnByName(Me.GetColumns(Me), Localization.ColumnNames.GetString(152)), Global.System.Data.DataColumn)
        End Sub
    End Class
    
End Class
