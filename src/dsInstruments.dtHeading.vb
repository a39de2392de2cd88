' dtHeading column fields, the caption/default helpers its build calls, and dtHeadingRow's
' table fields and constructor (no piece holds them).
Partial Public Class dsInstruments

    Partial Public Class dtHeadingDataTable
        ' The build (InitColumns) fills these fields; InitVars binds the column fields.
        Private columnTrains As Global.System.Data.DataColumn
        Private columndice3Destroy As Global.System.Data.DataColumn
        Private column3 As Global.System.Data.DataColumn
        Private column4 As Global.System.Data.DataColumn
        Private column5 As Global.System.Data.DataColumn
        Private column6 As Global.System.Data.DataColumn
        Private column7 As Global.System.Data.DataColumn
        Private column8 As Global.System.Data.DataColumn
        Private column9 As Global.System.Data.DataColumn
        Private column10 As Global.System.Data.DataColumn
        Private column11 As Global.System.Data.DataColumn
        Private columndiceFinishControl As Global.System.Data.DataColumn
        Private column1DiceTankA As Global.System.Data.DataColumn
        Private column14 As Global.System.Data.DataColumn
        Private column15 As Global.System.Data.DataColumn
        Private column16 As Global.System.Data.DataColumn
        Private column17 As Global.System.Data.DataColumn
        Private columndicet1 As Global.System.Data.DataColumn
        Private columnPlasticCTLT As Global.System.Data.DataColumn
        Private column20 As Global.System.Data.DataColumn
        Private column21 As Global.System.Data.DataColumn
        Private column22 As Global.System.Data.DataColumn
        Private columndiceReLabels As Global.System.Data.DataColumn
        Private column24 As Global.System.Data.DataColumn

        Private columnID As Global.System.Data.DataColumn
        Private columntbTag As Global.System.Data.DataColumn
        Private columnudHeading As Global.System.Data.DataColumn
        Private columnudMagDev As Global.System.Data.DataColumn
        Private columnudMagVar As Global.System.Data.DataColumn
        Private columnoptEastVar As Global.System.Data.DataColumn
        Private columnoptWestVar As Global.System.Data.DataColumn
        Private columnoptEastDev As Global.System.Data.DataColumn
        Private columnoptWestDev As Global.System.Data.DataColumn
        Private columnchkCopyFromSU As Global.System.Data.DataColumn
        Private columnoptII As Global.System.Data.DataColumn
        Private columnoptNative As Global.System.Data.DataColumn
        Private columnoptP As Global.System.Data.DataColumn
        Private columnstrP As Global.System.Data.DataColumn
        Private columnchkHDG As Global.System.Data.DataColumn
        Private columnchkHDT As Global.System.Data.DataColumn
        Private columnchkHDM As Global.System.Data.DataColumn
        Private columntbInterval As Global.System.Data.DataColumn
        Private columncmbSelectedPort As Global.System.Data.DataColumn
        Private columnchkCheckSum As Global.System.Data.DataColumn
        Private columnchkDynamic As Global.System.Data.DataColumn
        Private columnchkROT As Global.System.Data.DataColumn
        Private columnudHeadingM As Global.System.Data.DataColumn
        Private columnudROT As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub SetColumnCaption(ByVal column As Global.System.Data.DataColumn, ByVal caption As String)
            column.Caption = caption
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub SetColumnDefaultValue(ByVal column As Global.System.Data.DataColumn, ByVal value As Object)
            column.DefaultValue = value
        End Sub
    End Class

    Partial Public Class dtHeadingRow
        Private tabledtHeading As dtHeadingDataTable
        Private tableudHeading As dtHeadingDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtHeading = CType(Me.Table,dtHeadingDataTable)
            Me.tableudHeading = Me.tabledtHeading
        End Sub
    End Class
End Class
