' dtCustom column fields and dtCustomRow's table field and constructor (no piece holds them).
Partial Public Class dsInstruments

    Partial Public Class dtCustomDataTable
        Private columnID As Global.System.Data.DataColumn
        Private columntbTag As Global.System.Data.DataColumn
        Private columnchkBurstMode As Global.System.Data.DataColumn
        Private columntbInterval As Global.System.Data.DataColumn
        Private columncmbSelectedPort As Global.System.Data.DataColumn
        Private columnchkCheckSum As Global.System.Data.DataColumn
        Private columntbAlt As Global.System.Data.DataColumn
        Private columntbCourse As Global.System.Data.DataColumn
        Private columntbVelocity As Global.System.Data.DataColumn
        Private columntbRudder As Global.System.Data.DataColumn
    End Class

    Partial Public Class dtCustomRow
        Private tabledtCustom As dtCustomDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtCustom = CType(Me.Table,dtCustomDataTable)
        End Sub
    End Class
End Class
