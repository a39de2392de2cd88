' dtGPS members no piece holds (constructors, column fields and properties, build and
' binding, events, Count, Item, AdddtGPSRow, Clone, CreateInstance) and GpsRow's table fields,
' constructor and the Is...Null methods its properties call. Written after the generated code
' beside them; the columns are named like their row properties.
Partial Public Class dsInstruments

    Partial Public Class dtGPSDataTable
        Private columnID As Global.System.Data.DataColumn
        Private columnDegreesInputBox1 As Global.System.Data.DataColumn
        Private columnDegreesInputBox2 As Global.System.Data.DataColumn
        Private columntbCourse As Global.System.Data.DataColumn
        Private columntbVelocity As Global.System.Data.DataColumn
        Private columntbAltitude As Global.System.Data.DataColumn
        Private columnDateTimePicker2 As Global.System.Data.DataColumn
        Private columnDateTimePicker1 As Global.System.Data.DataColumn
        Private columnudUTCOffset As Global.System.Data.DataColumn
        Private columntbMagVar As Global.System.Data.DataColumn
        Private columnlblEW As Global.System.Data.DataColumn
        Private columnchkGLL As Global.System.Data.DataColumn
        Private columnchkRMC As Global.System.Data.DataColumn
        Private columnchkVTG As Global.System.Data.DataColumn
        Private columnchkZDA As Global.System.Data.DataColumn
        Private columnchkGGA As Global.System.Data.DataColumn
        Private columnchkGSA As Global.System.Data.DataColumn
        Private columnchkGSV As Global.System.Data.DataColumn
        Private columnchkXTE As Global.System.Data.DataColumn
        Private columnchkRMB As Global.System.Data.DataColumn
        Private columnchkDTM As Global.System.Data.DataColumn
        Private columnchkCheckSum As Global.System.Data.DataColumn
        Private columncmbGLLmode As Global.System.Data.DataColumn
        Private columncmbRMCmode As Global.System.Data.DataColumn
        Private columncmbVTGmode As Global.System.Data.DataColumn
        Private columncmbGGAmode As Global.System.Data.DataColumn
        Private columncmbXTEmode As Global.System.Data.DataColumn
        Private columncmbRMBmode As Global.System.Data.DataColumn
        Private columncmbStatus As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnudPosUpdate As Global.System.Data.DataColumn
        Private columnlblScenarioRoute As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtGPS"
            Me.BeginInit
            Me.InitClass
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
        Public ReadOnly Property DegreesInputBox1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreesInputBox1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DegreesInputBox2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreesInputBox2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbCourseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbCourse
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbVelocityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbVelocity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbAltitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbAltitude
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateTimePicker2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimePicker2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateTimePicker1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimePicker1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property udUTCOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudUTCOffset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbMagVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbMagVar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lblEWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlblEW
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkGLLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkGLL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkRMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkRMC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkVTGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVTG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkZDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkZDA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkGGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkGGA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkGSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkGSA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkGSVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkGSV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkXTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkXTE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkRMBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkRMB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkDTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDTM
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
        Public ReadOnly Property cmbGLLmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbGLLmode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbRMCmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbRMCmode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbVTGmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbVTGmode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbGGAmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbGGAmode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbXTEmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbXTEmode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbRMBmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbRMBmode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property udPosUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudPosUpdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lblScenarioRouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlblScenarioRoute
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GpsRow
            Get
                Return CType(Me.Rows(index),GpsRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtGPSRowChanging As dtGPSRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtGPSRowChanged As dtGPSRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtGPSRowDeleting As dtGPSRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtGPSRowDeleted As dtGPSRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtGPSRow(ByVal row As GpsRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtGPSDataTable = CType(MyBase.Clone,dtGPSDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtGPSDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDegreesInputBox1 = MyBase.Columns("DegreesInputBox1")
            Me.columnDegreesInputBox2 = MyBase.Columns("DegreesInputBox2")
            Me.columntbCourse = MyBase.Columns("tbCourse")
            Me.columntbVelocity = MyBase.Columns("tbVelocity")
            Me.columntbAltitude = MyBase.Columns("tbAltitude")
            Me.columnDateTimePicker2 = MyBase.Columns("DateTimePicker2")
            Me.columnDateTimePicker1 = MyBase.Columns("DateTimePicker1")
            Me.columnudUTCOffset = MyBase.Columns("udUTCOffset")
            Me.columntbMagVar = MyBase.Columns("tbMagVar")
            Me.columnlblEW = MyBase.Columns("lblEW")
            Me.columnchkGLL = MyBase.Columns("chkGLL")
            Me.columnchkRMC = MyBase.Columns("chkRMC")
            Me.columnchkVTG = MyBase.Columns("chkVTG")
            Me.columnchkZDA = MyBase.Columns("chkZDA")
            Me.columnchkGGA = MyBase.Columns("chkGGA")
            Me.columnchkGSA = MyBase.Columns("chkGSA")
            Me.columnchkGSV = MyBase.Columns("chkGSV")
            Me.columnchkXTE = MyBase.Columns("chkXTE")
            Me.columnchkRMB = MyBase.Columns("chkRMB")
            Me.columnchkDTM = MyBase.Columns("chkDTM")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
            Me.columncmbGLLmode = MyBase.Columns("cmbGLLmode")
            Me.columncmbRMCmode = MyBase.Columns("cmbRMCmode")
            Me.columncmbVTGmode = MyBase.Columns("cmbVTGmode")
            Me.columncmbGGAmode = MyBase.Columns("cmbGGAmode")
            Me.columncmbXTEmode = MyBase.Columns("cmbXTEmode")
            Me.columncmbRMBmode = MyBase.Columns("cmbRMBmode")
            Me.columncmbStatus = MyBase.Columns("cmbStatus")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnudPosUpdate = MyBase.Columns("udPosUpdate")
            Me.columnlblScenarioRoute = MyBase.Columns("lblScenarioRoute")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDegreesInputBox1 = New Global.System.Data.DataColumn("DegreesInputBox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreesInputBox1)
            Me.columnDegreesInputBox2 = New Global.System.Data.DataColumn("DegreesInputBox2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreesInputBox2)
            Me.columntbCourse = New Global.System.Data.DataColumn("tbCourse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbCourse)
            Me.columntbVelocity = New Global.System.Data.DataColumn("tbVelocity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbVelocity)
            Me.columntbAltitude = New Global.System.Data.DataColumn("tbAltitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbAltitude)
            Me.columnDateTimePicker2 = New Global.System.Data.DataColumn("DateTimePicker2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimePicker2)
            Me.columnDateTimePicker1 = New Global.System.Data.DataColumn("DateTimePicker1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimePicker1)
            Me.columnudUTCOffset = New Global.System.Data.DataColumn("udUTCOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudUTCOffset)
            Me.columntbMagVar = New Global.System.Data.DataColumn("tbMagVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbMagVar)
            Me.columnlblEW = New Global.System.Data.DataColumn("lblEW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlblEW)
            Me.columnchkGLL = New Global.System.Data.DataColumn("chkGLL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkGLL)
            Me.columnchkRMC = New Global.System.Data.DataColumn("chkRMC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkRMC)
            Me.columnchkVTG = New Global.System.Data.DataColumn("chkVTG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkVTG)
            Me.columnchkZDA = New Global.System.Data.DataColumn("chkZDA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkZDA)
            Me.columnchkGGA = New Global.System.Data.DataColumn("chkGGA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkGGA)
            Me.columnchkGSA = New Global.System.Data.DataColumn("chkGSA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkGSA)
            Me.columnchkGSV = New Global.System.Data.DataColumn("chkGSV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkGSV)
            Me.columnchkXTE = New Global.System.Data.DataColumn("chkXTE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkXTE)
            Me.columnchkRMB = New Global.System.Data.DataColumn("chkRMB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkRMB)
            Me.columnchkDTM = New Global.System.Data.DataColumn("chkDTM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDTM)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
            Me.columncmbGLLmode = New Global.System.Data.DataColumn("cmbGLLmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbGLLmode)
            Me.columncmbRMCmode = New Global.System.Data.DataColumn("cmbRMCmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbRMCmode)
            Me.columncmbVTGmode = New Global.System.Data.DataColumn("cmbVTGmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbVTGmode)
            Me.columncmbGGAmode = New Global.System.Data.DataColumn("cmbGGAmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbGGAmode)
            Me.columncmbXTEmode = New Global.System.Data.DataColumn("cmbXTEmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbXTEmode)
            Me.columncmbRMBmode = New Global.System.Data.DataColumn("cmbRMBmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbRMBmode)
            Me.columncmbStatus = New Global.System.Data.DataColumn("cmbStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbStatus)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnudPosUpdate = New Global.System.Data.DataColumn("udPosUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudPosUpdate)
            Me.columnlblScenarioRoute = New Global.System.Data.DataColumn("lblScenarioRoute", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlblScenarioRoute)
        End Sub
    End Class

    Partial Public Class GpsRow
        Private tabledtGPS As dtGPSDataTable
        Private tableGPS As dtGPSDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtGPS = CType(Me.Table,dtGPSDataTable)
            Me.tableGPS = Me.tabledtGPS
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbVelocityNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.tbVelocityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbAltitudeNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.tbAltitudeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDateTimePicker2Null() As Boolean
            Return Me.IsNull(Me.tabledtGPS.DateTimePicker2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDateTimePicker1Null() As Boolean
            Return Me.IsNull(Me.tabledtGPS.DateTimePicker1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsudUTCOffsetNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.udUTCOffsetColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbMagVarNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.tbMagVarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslblEWNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.lblEWColumn)
        End Function
    End Class
End Class
