' dtWeather column fields and dtWeatherRow's table fields and constructor (no piece holds them).
Partial Public Class dsInstruments

    Partial Public Class dtWeatherDataTable
        ' The build (InitColumns) fills these fields; InitColumns2 binds the column fields.
        Private columnText1 As Global.System.Data.DataColumn
        Private columnText2 As Global.System.Data.DataColumn
        Private columnText3 As Global.System.Data.DataColumn
        Private columnFlag1 As Global.System.Data.DataColumn
        Private columnFlag2 As Global.System.Data.DataColumn
        Private columnFlag3 As Global.System.Data.DataColumn
        Private columnText4 As Global.System.Data.DataColumn
        Private columnText5 As Global.System.Data.DataColumn
        Private columnFlag4 As Global.System.Data.DataColumn
        Private columnFlag5 As Global.System.Data.DataColumn
        Private columnText6 As Global.System.Data.DataColumn
        Private columnText7 As Global.System.Data.DataColumn
        Private columnFlag6 As Global.System.Data.DataColumn
        Private columnFlag7 As Global.System.Data.DataColumn
        Private columnFlag8 As Global.System.Data.DataColumn
        Private columnText8 As Global.System.Data.DataColumn
        Private columnFlag9 As Global.System.Data.DataColumn
        Private columnFlag10 As Global.System.Data.DataColumn
        Private columnFlag11 As Global.System.Data.DataColumn
        Private columnFlag12 As Global.System.Data.DataColumn
        Private columnFlag13 As Global.System.Data.DataColumn
        Private columnText9 As Global.System.Data.DataColumn
        Private columnValue As Global.System.Data.DataColumn
        Private columnFlag14 As Global.System.Data.DataColumn

        Private columnID As Global.System.Data.DataColumn
        Private columntbTag As Global.System.Data.DataColumn
        Private columnudWindSpeed As Global.System.Data.DataColumn
        Private columnoptKnots As Global.System.Data.DataColumn
        Private columnoptMeters As Global.System.Data.DataColumn
        Private columnoptKM As Global.System.Data.DataColumn
        Private columnudRandomVar As Global.System.Data.DataColumn
        Private columnudWindAngle As Global.System.Data.DataColumn
        Private columnoptWindAngleTrue As Global.System.Data.DataColumn
        Private columnoptWindAngleRelative As Global.System.Data.DataColumn
        Private columnudRandomWindShift As Global.System.Data.DataColumn
        Private columnudWaterTemperature As Global.System.Data.DataColumn
        Private columnoptWI As Global.System.Data.DataColumn
        Private columnoptII As Global.System.Data.DataColumn
        Private columnoptP As Global.System.Data.DataColumn
        Private columnstrP As Global.System.Data.DataColumn
        Private columnchkMWD As Global.System.Data.DataColumn
        Private columnchkMWV As Global.System.Data.DataColumn
        Private columnchkVWR As Global.System.Data.DataColumn
        Private columnchkVWT As Global.System.Data.DataColumn
        Private columnchkMTW As Global.System.Data.DataColumn
        Private columntbInterval As Global.System.Data.DataColumn
        Private columncmbSelectedPort As Global.System.Data.DataColumn
        Private columnchkCheckSum As Global.System.Data.DataColumn
    End Class

    Partial Public Class dtWeatherRow
        Private tabledtWeather As dtWeatherDataTable
        Private tableWeather As dtWeatherDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtWeather = CType(Me.Table,dtWeatherDataTable)
            Me.tableWeather = Me.tabledtWeather
        End Sub
    End Class
End Class
