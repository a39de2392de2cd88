' dtRadar column fields and dtRadarRow's table fields, constructor and the Is...Null methods
' its properties call (no piece holds them).
Partial Public Class dsInstruments

    Partial Public Class dtRadarDataTable
        ' The build (InitClass) fills RadarColumn13, RadarColumn15, RadarColumn20, RadarColumn24; InitVars binds the column fields.
        Private RadarColumn13 As Global.System.Data.DataColumn
        Private RadarColumn15 As Global.System.Data.DataColumn
        Private RadarColumn20 As Global.System.Data.DataColumn
        Private RadarColumn24 As Global.System.Data.DataColumn

        Private RadarColumn19 As Global.System.Data.DataColumn
        Private RadarColumn28 As Global.System.Data.DataColumn
        Private RadarColumn31 As Global.System.Data.DataColumn
        Private RadarColumn35 As Global.System.Data.DataColumn
        Private RadarColumn14 As Global.System.Data.DataColumn
        Private RadarColumn04 As Global.System.Data.DataColumn
        Private RadarColumn08 As Global.System.Data.DataColumn
        Private RadarColumn29 As Global.System.Data.DataColumn
        Private columncmbType As Global.System.Data.DataColumn
        Private RadarColumn34 As Global.System.Data.DataColumn
        Private RadarColumn26 As Global.System.Data.DataColumn
        Private columnudCPADistance As Global.System.Data.DataColumn
        Private RadarColumn21 As Global.System.Data.DataColumn
        Private RadarColumn03 As Global.System.Data.DataColumn
        Private RadarColumn23 As Global.System.Data.DataColumn
        Private RadarColumn25 As Global.System.Data.DataColumn
        Private RadarColumn01 As Global.System.Data.DataColumn
        Private RadarColumn10 As Global.System.Data.DataColumn
        Private RadarColumn18 As Global.System.Data.DataColumn
        Private RadarColumn12 As Global.System.Data.DataColumn
        Private RadarColumn30 As Global.System.Data.DataColumn
        Private RadarColumn09 As Global.System.Data.DataColumn
        Private columnstrP As Global.System.Data.DataColumn
        Private columnchkTLL As Global.System.Data.DataColumn
        Private RadarColumn02 As Global.System.Data.DataColumn
        Private RadarColumn05 As Global.System.Data.DataColumn
        Private RadarColumn33 As Global.System.Data.DataColumn
        Private RadarColumn27 As Global.System.Data.DataColumn
        Private RadarColumn17 As Global.System.Data.DataColumn
        Private RadarColumn06 As Global.System.Data.DataColumn
        Private RadarColumn36 As Global.System.Data.DataColumn
        Private RadarColumn16 As Global.System.Data.DataColumn
        Private RadarColumn11 As Global.System.Data.DataColumn
        Private RadarColumn07 As Global.System.Data.DataColumn
        Private RadarColumn32 As Global.System.Data.DataColumn
        Private RadarColumn22 As Global.System.Data.DataColumn
    End Class

    Partial Public Class dtRadarRow
        Private tabledtRadar As dtRadarDataTable
        Private tableRadar As dtRadarDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRadar = CType(Me.Table,dtRadarDataTable)
            Me.tableRadar = Me.tabledtRadar
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsstrPNull() As Boolean
            Return Me.IsNull(Me.tableRadar.strPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschkLinkGPSNull() As Boolean
            Return Me.IsNull(Me.tableRadar.chkLinkGPSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscmbGPSNull() As Boolean
            Return Me.IsNull(Me.tableRadar.cmbGPSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOwnVesselDegreesInputBox1Null() As Boolean
            Return Me.IsNull(Me.tableRadar.OwnVesselDegreesInputBox1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOwnVesselDegreesInputBox2Null() As Boolean
            Return Me.IsNull(Me.tableRadar.OwnVesselDegreesInputBox2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsudOwnCourseNull() As Boolean
            Return Me.IsNull(Me.tableRadar.udOwnCourseColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsudOwnSpeedNull() As Boolean
            Return Me.IsNull(Me.tableRadar.udOwnSpeedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschkOwnVesselLinkGPSNull() As Boolean
            Return Me.IsNull(Me.tableRadar.chkOwnVesselLinkGPSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscmbOwnVesselGPSNull() As Boolean
            Return Me.IsNull(Me.tableRadar.cmbOwnVesselGPSColumn)
        End Function
    End Class
End Class
