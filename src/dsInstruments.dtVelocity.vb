' dtVelocity members no piece holds (constructors, column fields and properties, Count, Item,
' events, AdddtVelocityRow, Clone, CreateInstance, the binding InitVars) and dtVelocityRow's
' table fields and constructor.
Partial Public Class dsInstruments

    Partial Public Class dtVelocityDataTable
        ' The build (InitializeColumns) fills these fields; InitVars binds the column fields.
        Private column1 As Global.System.Data.DataColumn
        Private column2 As Global.System.Data.DataColumn
        Private column3 As Global.System.Data.DataColumn
        Private column4 As Global.System.Data.DataColumn
        Private column5 As Global.System.Data.DataColumn
        Private column6 As Global.System.Data.DataColumn
        Private column7 As Global.System.Data.DataColumn
        Private column8 As Global.System.Data.DataColumn
        Private column9 As Global.System.Data.DataColumn
        Private column10 As Global.System.Data.DataColumn
        Private column11 As Global.System.Data.DataColumn
        Private column12 As Global.System.Data.DataColumn
        Private column13 As Global.System.Data.DataColumn
        Private column14 As Global.System.Data.DataColumn
        Private column15 As Global.System.Data.DataColumn
        Private column16 As Global.System.Data.DataColumn
        Private column17 As Global.System.Data.DataColumn
        Private column18 As Global.System.Data.DataColumn
        Private column19 As Global.System.Data.DataColumn
        Private column20 As Global.System.Data.DataColumn
        Private column21 As Global.System.Data.DataColumn
        Private column22 As Global.System.Data.DataColumn
        Private column23 As Global.System.Data.DataColumn
        Private column24 As Global.System.Data.DataColumn
        Private column25 As Global.System.Data.DataColumn

        Private columnID As Global.System.Data.DataColumn
        Private columntbTag As Global.System.Data.DataColumn
        Private columnudWaterSpeedLong As Global.System.Data.DataColumn
        Private columnudGroundSpeedLong As Global.System.Data.DataColumn
        Private columnudOffset As Global.System.Data.DataColumn
        Private columnudSternSpeedGround As Global.System.Data.DataColumn
        Private columnudWaterSpeedTrans As Global.System.Data.DataColumn
        Private columnudGroundSpeedTrans As Global.System.Data.DataColumn
        Private columnudSternSpeedWater As Global.System.Data.DataColumn
        Private columnudTrip As Global.System.Data.DataColumn
        Private columnudTotal As Global.System.Data.DataColumn
        Private columnoptNative As Global.System.Data.DataColumn
        Private columnoptII As Global.System.Data.DataColumn
        Private columnoptP As Global.System.Data.DataColumn
        Private columnstrP As Global.System.Data.DataColumn
        Private columnchkVHW As Global.System.Data.DataColumn
        Private columnchkVLW As Global.System.Data.DataColumn
        Private columnchkVBW As Global.System.Data.DataColumn
        Private columntbInterval As Global.System.Data.DataColumn
        Private columncmbSelectedPort As Global.System.Data.DataColumn
        Private columnchkCheckSum As Global.System.Data.DataColumn
        Private columncmbWaterspeedValid As Global.System.Data.DataColumn
        Private columncmbGroundSpeedValid As Global.System.Data.DataColumn
        Private columncmbSternSpeedGroundValid As Global.System.Data.DataColumn
        Private columncmbSternSpeedWaterValid As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtVelocity"
            Me.BeginInit
            Me.InitializeColumns
            Me.InitVars
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbTagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbTag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property udWaterSpeedLongColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudWaterSpeedLong
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property udGroundSpeedLongColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudGroundSpeedLong
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property udOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudOffset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property udSternSpeedGroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudSternSpeedGround
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property udWaterSpeedTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudWaterSpeedTrans
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property udGroundSpeedTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudGroundSpeedTrans
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property udSternSpeedWaterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudSternSpeedWater
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property udTripColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudTrip
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property udTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property optNativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptNative
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property optIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptII
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property optPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property strPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkVHWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVHW
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkVLWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVLW
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkVBWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVBW
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbSelectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSelectedPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkCheckSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckSum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbWaterspeedValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbWaterspeedValid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbGroundSpeedValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbGroundSpeedValid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbSternSpeedGroundValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSternSpeedGroundValid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbSternSpeedWaterValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSternSpeedWaterValid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtVelocityRow
            Get
                Return CType(Me.Rows(index),dtVelocityRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtVelocityRowChanging As dtVelocityRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtVelocityRowChanged As dtVelocityRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtVelocityRowDeleting As dtVelocityRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtVelocityRowDeleted As dtVelocityRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtVelocityRow(ByVal row As dtVelocityRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtVelocityDataTable = CType(MyBase.Clone,dtVelocityDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtVelocityDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns(Localization.ColumnNames.GetString(43084))
            Me.columntbTag = MyBase.Columns(Localization.ColumnNames.GetString(44810))
            Me.columnudWaterSpeedLong = MyBase.Columns(Localization.ColumnNames.GetString(45906))
            Me.columnudGroundSpeedLong = MyBase.Columns(Localization.ColumnNames.GetString(45942))
            Me.columnudOffset = MyBase.Columns(Localization.ColumnNames.GetString(45348))
            Me.columnudSternSpeedGround = MyBase.Columns(Localization.ColumnNames.GetString(45980))
            Me.columnudWaterSpeedTrans = MyBase.Columns(Localization.ColumnNames.GetString(46020))
            Me.columnudGroundSpeedTrans = MyBase.Columns(Localization.ColumnNames.GetString(46058))
            Me.columnudSternSpeedWater = MyBase.Columns(Localization.ColumnNames.GetString(46098))
            Me.columnudTrip = MyBase.Columns(Localization.ColumnNames.GetString(46136))
            Me.columnudTotal = MyBase.Columns(Localization.ColumnNames.GetString(46152))
            Me.columnoptNative = MyBase.Columns(Localization.ColumnNames.GetString(45422))
            Me.columnoptII = MyBase.Columns(Localization.ColumnNames.GetString(45130))
            Me.columnoptP = MyBase.Columns(Localization.ColumnNames.GetString(45144))
            Me.columnstrP = MyBase.Columns(Localization.ColumnNames.GetString(45156))
            Me.columnchkVHW = MyBase.Columns(Localization.ColumnNames.GetString(46170))
            Me.columnchkVLW = MyBase.Columns(Localization.ColumnNames.GetString(46186))
            Me.columnchkVBW = MyBase.Columns(Localization.ColumnNames.GetString(46202))
            Me.columntbInterval = MyBase.Columns(Localization.ColumnNames.GetString(18558))
            Me.columncmbSelectedPort = MyBase.Columns(Localization.ColumnNames.GetString(21924))
            Me.columnchkCheckSum = MyBase.Columns(Localization.ColumnNames.GetString(43194))
            Me.columncmbWaterspeedValid = MyBase.Columns(Localization.ColumnNames.GetString(46218))
            Me.columncmbGroundSpeedValid = MyBase.Columns(Localization.ColumnNames.GetString(46258))
            Me.columncmbSternSpeedGroundValid = MyBase.Columns(Localization.ColumnNames.GetString(46300))
            Me.columncmbSternSpeedWaterValid = MyBase.Columns(Localization.ColumnNames.GetString(46352))
        End Sub
    End Class

    Partial Public Class dtVelocityRow
        Private tabledtVelocity As dtVelocityDataTable
        Private tableVelocity As dtVelocityDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtVelocity = CType(Me.Table,dtVelocityDataTable)
            Me.tableVelocity = Me.tabledtVelocity
        End Sub
    End Class
End Class
