' dtOSD members no piece holds (constructors, column fields and properties, build and binding,
' events, Count, Item, AdddtOSDRow(row)) and dtOSDRow's table fields and constructor. The pieces
' dsInstruments.dtOSDDataTable.ForeignBindings/.ForeignColumns.Designer.vb hold another table's binding and build (README). Columns are
' named like their row properties.
Partial Public Class dsInstruments

    Partial Public Class dtOSDDataTable
        Private columnID As Global.System.Data.DataColumn
        Private columnType As Global.System.Data.DataColumn
        Private columntbMMSI As Global.System.Data.DataColumn
        Private columntbName As Global.System.Data.DataColumn
        Private columntbCallSign As Global.System.Data.DataColumn
        Private columntbIMO_No As Global.System.Data.DataColumn
        Private columncmbTypeOfShip As Global.System.Data.DataColumn
        Private columncmbTypeOfCargo As Global.System.Data.DataColumn
        Private columncmbPositionDevice As Global.System.Data.DataColumn
        Private columncmbPositionAccuracy As Global.System.Data.DataColumn
        Private columnchkRAIM As Global.System.Data.DataColumn
        Private columntbDim_A As Global.System.Data.DataColumn
        Private columntbDim_B As Global.System.Data.DataColumn
        Private columntbDim_C As Global.System.Data.DataColumn
        Private columntbDim_D As Global.System.Data.DataColumn
        Private columntbDestination As Global.System.Data.DataColumn
        Private columndtpETA As Global.System.Data.DataColumn
        Private columntbDraught As Global.System.Data.DataColumn
        Private columnchkClassB_Unit As Global.System.Data.DataColumn
        Private columnchkClassB_Display As Global.System.Data.DataColumn
        Private columnchkClassB_DSC As Global.System.Data.DataColumn
        Private columnchkClassB_Band As Global.System.Data.DataColumn
        Private columnchkClassB_Msg22 As Global.System.Data.DataColumn
        Private columnchkAssignedMode As Global.System.Data.DataColumn
        Private columnchkDTE As Global.System.Data.DataColumn
        Private columnCommStateSelFlag As Global.System.Data.DataColumn
        Private columnCommState As Global.System.Data.DataColumn
        Private columnAIS_VersionIndicator As Global.System.Data.DataColumn
        Private columnAltitude_Sensor As Global.System.Data.DataColumn
        Private columnSAR_Flags As Global.System.Data.DataColumn
        Private columnOut_of_Position As Global.System.Data.DataColumn
        Private columnVirtual_Transmission As Global.System.Data.DataColumn
        Private columnLatitude As Global.System.Data.DataColumn
        Private columnLongitude As Global.System.Data.DataColumn
        Private columntbSOG As Global.System.Data.DataColumn
        Private columntbCOG As Global.System.Data.DataColumn
        Private columntbHDG As Global.System.Data.DataColumn
        Private columntbROT As Global.System.Data.DataColumn
        Private columntbAltitude As Global.System.Data.DataColumn
        Private columncmbNavStatus As Global.System.Data.DataColumn
        Private columnchkSpecManInd As Global.System.Data.DataColumn
        Private columnchkOwnShip As Global.System.Data.DataColumn
        Private columncmbSelectedPort As Global.System.Data.DataColumn
        Private columntbInterval1 As Global.System.Data.DataColumn
        Private columntbInterval2 As Global.System.Data.DataColumn
        Private columntbIntervalMessage18 As Global.System.Data.DataColumn
        Private columntbIntervalMessage19 As Global.System.Data.DataColumn
        Private columntbIntervalMessage24 As Global.System.Data.DataColumn
        Private columntbIntervalMessage14 As Global.System.Data.DataColumn
        Private columntbMsg14SafetyMessage As Global.System.Data.DataColumn
        Private columntbVendorId As Global.System.Data.DataColumn
        Private columnchkMsg1Xmit As Global.System.Data.DataColumn
        Private columnchkMsg2Xmit As Global.System.Data.DataColumn
        Private columnchkMsg3Xmit As Global.System.Data.DataColumn
        Private columnchkMsg4Xmit As Global.System.Data.DataColumn
        Private columnchkMsg5Xmit As Global.System.Data.DataColumn
        Private columnchkMsg6Xmit As Global.System.Data.DataColumn
        Private columnchkMsg7Xmit As Global.System.Data.DataColumn
        Private columnchkMsg8Xmit As Global.System.Data.DataColumn
        Private columnchkMsg9Xmit As Global.System.Data.DataColumn
        Private columnchkMsg10Xmit As Global.System.Data.DataColumn
        Private columnchkMsg11Xmit As Global.System.Data.DataColumn
        Private columnchkMsg12Xmit As Global.System.Data.DataColumn
        Private columnchkMsg13Xmit As Global.System.Data.DataColumn
        Private columnchkMsg14Xmit As Global.System.Data.DataColumn
        Private columnchkMsg15Xmit As Global.System.Data.DataColumn
        Private columnchkMsg16Xmit As Global.System.Data.DataColumn
        Private columnchkMsg17Xmit As Global.System.Data.DataColumn
        Private columnchkMsg18Xmit As Global.System.Data.DataColumn
        Private columnchkMsg19Xmit As Global.System.Data.DataColumn
        Private columnchkMsg20Xmit As Global.System.Data.DataColumn
        Private columnchkMsg21Xmit As Global.System.Data.DataColumn
        Private columnchkMsg22Xmit As Global.System.Data.DataColumn
        Private columnchkMsg23Xmit As Global.System.Data.DataColumn
        Private columnchkMsg24Xmit As Global.System.Data.DataColumn
        Private columnchkMsg25Xmit As Global.System.Data.DataColumn
        Private columnchkMsg26Xmit As Global.System.Data.DataColumn
        Private columnchkOffPositionInd As Global.System.Data.DataColumn
        Private columnAtoNStatus As Global.System.Data.DataColumn
        Private columnchkVirtualAtonFlag As Global.System.Data.DataColumn
        Private columnchkLinkGPS As Global.System.Data.DataColumn
        Private columncmbGPS As Global.System.Data.DataColumn
        Private columnchkNoTI As Global.System.Data.DataColumn
        Private columnchkOSD As Global.System.Data.DataColumn
        Private columnchkVDO As Global.System.Data.DataColumn
        Private columntbDWT As Global.System.Data.DataColumn
        Private columntbDOB As Global.System.Data.DataColumn
        Private columntbFlag As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtOSD"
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
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbMMSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbMMSI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbCallSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbCallSign
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbIMO_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbIMO_No
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbTypeOfShipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbTypeOfShip
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbTypeOfCargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbTypeOfCargo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbPositionDeviceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbPositionDevice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbPositionAccuracyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbPositionAccuracy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkRAIMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkRAIM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbDim_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDim_A
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbDim_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDim_B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbDim_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDim_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbDim_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDim_D
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbDestinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDestination
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dtpETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtpETA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbDraughtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDraught
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkClassB_UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkClassB_Unit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkClassB_DisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkClassB_Display
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkClassB_DSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkClassB_DSC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkClassB_BandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkClassB_Band
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkClassB_Msg22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkClassB_Msg22
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkAssignedModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkAssignedMode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkDTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDTE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommStateSelFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommStateSelFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AIS_VersionIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAIS_VersionIndicator
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Altitude_SensorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltitude_Sensor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAR_FlagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAR_Flags
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Out_of_PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut_of_Position
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Virtual_TransmissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVirtual_Transmission
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LatitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatitude
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LongitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongitude
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbSOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbSOG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbCOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbCOG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbHDGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbHDG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbROTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbROT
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
        Public ReadOnly Property cmbNavStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbNavStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkSpecManIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkSpecManInd
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkOwnShipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkOwnShip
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
        Public ReadOnly Property tbInterval1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbInterval2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbIntervalMessage18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntbIntervalMessage18
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbIntervalMessage19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntbIntervalMessage19
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbIntervalMessage24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntbIntervalMessage24
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbIntervalMessage14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntbIntervalMessage14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbMsg14SafetyMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbMsg14SafetyMessage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbVendorIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbVendorId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg1XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg1Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg2XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg2Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg3XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg3Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg4XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg4Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg5XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg5Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg6XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg6Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg7XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg7Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg8XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg8Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg9XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg9Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg10XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg10Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg11XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg11Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg12XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg12Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg13XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg13Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg14XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg14Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg15XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg15Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg16XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg16Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg17XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg17Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg18XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg18Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg19XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg19Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg20XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg20Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg21XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg21Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg22XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg22Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg23XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg23Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg24XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg24Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg25XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg25Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkMsg26XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg26Xmit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkOffPositionIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkOffPositionInd
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AtoNStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAtoNStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkVirtualAtonFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVirtualAtonFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkLinkGPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkLinkGPS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmbGPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbGPS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkNoTIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkNoTI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkOSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkOSD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chkVDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVDO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbDWTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDWT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbDOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDOB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbFlag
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtOSDRow
            Get
                Return CType(Me.Rows(index),dtOSDRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtOSDRowChanging As dtOSDRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtOSDRowChanged As dtOSDRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtOSDRowDeleting As dtOSDRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtOSDRowDeleted As dtOSDRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtOSDRow(ByVal row As dtOSDRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnType = MyBase.Columns("Type")
            Me.columntbMMSI = MyBase.Columns("tbMMSI")
            Me.columntbName = MyBase.Columns("tbName")
            Me.columntbCallSign = MyBase.Columns("tbCallSign")
            Me.columntbIMO_No = MyBase.Columns("tbIMO_No")
            Me.columncmbTypeOfShip = MyBase.Columns("cmbTypeOfShip")
            Me.columncmbTypeOfCargo = MyBase.Columns("cmbTypeOfCargo")
            Me.columncmbPositionDevice = MyBase.Columns("cmbPositionDevice")
            Me.columncmbPositionAccuracy = MyBase.Columns("cmbPositionAccuracy")
            Me.columnchkRAIM = MyBase.Columns("chkRAIM")
            Me.columntbDim_A = MyBase.Columns("tbDim_A")
            Me.columntbDim_B = MyBase.Columns("tbDim_B")
            Me.columntbDim_C = MyBase.Columns("tbDim_C")
            Me.columntbDim_D = MyBase.Columns("tbDim_D")
            Me.columntbDestination = MyBase.Columns("tbDestination")
            Me.columndtpETA = MyBase.Columns("dtpETA")
            Me.columntbDraught = MyBase.Columns("tbDraught")
            Me.columnchkClassB_Unit = MyBase.Columns("chkClassB_Unit")
            Me.columnchkClassB_Display = MyBase.Columns("chkClassB_Display")
            Me.columnchkClassB_DSC = MyBase.Columns("chkClassB_DSC")
            Me.columnchkClassB_Band = MyBase.Columns("chkClassB_Band")
            Me.columnchkClassB_Msg22 = MyBase.Columns("chkClassB_Msg22")
            Me.columnchkAssignedMode = MyBase.Columns("chkAssignedMode")
            Me.columnchkDTE = MyBase.Columns("chkDTE")
            Me.columnCommStateSelFlag = MyBase.Columns("CommStateSelFlag")
            Me.columnCommState = MyBase.Columns("CommState")
            Me.columnAIS_VersionIndicator = MyBase.Columns("AIS_VersionIndicator")
            Me.columnAltitude_Sensor = MyBase.Columns("Altitude_Sensor")
            Me.columnSAR_Flags = MyBase.Columns("SAR_Flags")
            Me.columnOut_of_Position = MyBase.Columns("Out_of_Position")
            Me.columnVirtual_Transmission = MyBase.Columns("Virtual_Transmission")
            Me.columnLatitude = MyBase.Columns("Latitude")
            Me.columnLongitude = MyBase.Columns("Longitude")
            Me.columntbSOG = MyBase.Columns("tbSOG")
            Me.columntbCOG = MyBase.Columns("tbCOG")
            Me.columntbHDG = MyBase.Columns("tbHDG")
            Me.columntbROT = MyBase.Columns("tbROT")
            Me.columntbAltitude = MyBase.Columns("tbAltitude")
            Me.columncmbNavStatus = MyBase.Columns("cmbNavStatus")
            Me.columnchkSpecManInd = MyBase.Columns("chkSpecManInd")
            Me.columnchkOwnShip = MyBase.Columns("chkOwnShip")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columntbInterval1 = MyBase.Columns("tbInterval1")
            Me.columntbInterval2 = MyBase.Columns("tbInterval2")
            Me.columntbIntervalMessage18 = MyBase.Columns("tbIntervalMessage18")
            Me.columntbIntervalMessage19 = MyBase.Columns("tbIntervalMessage19")
            Me.columntbIntervalMessage24 = MyBase.Columns("tbIntervalMessage24")
            Me.columntbIntervalMessage14 = MyBase.Columns("tbIntervalMessage14")
            Me.columntbMsg14SafetyMessage = MyBase.Columns("tbMsg14SafetyMessage")
            Me.columntbVendorId = MyBase.Columns("tbVendorId")
            Me.columnchkMsg1Xmit = MyBase.Columns("chkMsg1Xmit")
            Me.columnchkMsg2Xmit = MyBase.Columns("chkMsg2Xmit")
            Me.columnchkMsg3Xmit = MyBase.Columns("chkMsg3Xmit")
            Me.columnchkMsg4Xmit = MyBase.Columns("chkMsg4Xmit")
            Me.columnchkMsg5Xmit = MyBase.Columns("chkMsg5Xmit")
            Me.columnchkMsg6Xmit = MyBase.Columns("chkMsg6Xmit")
            Me.columnchkMsg7Xmit = MyBase.Columns("chkMsg7Xmit")
            Me.columnchkMsg8Xmit = MyBase.Columns("chkMsg8Xmit")
            Me.columnchkMsg9Xmit = MyBase.Columns("chkMsg9Xmit")
            Me.columnchkMsg10Xmit = MyBase.Columns("chkMsg10Xmit")
            Me.columnchkMsg11Xmit = MyBase.Columns("chkMsg11Xmit")
            Me.columnchkMsg12Xmit = MyBase.Columns("chkMsg12Xmit")
            Me.columnchkMsg13Xmit = MyBase.Columns("chkMsg13Xmit")
            Me.columnchkMsg14Xmit = MyBase.Columns("chkMsg14Xmit")
            Me.columnchkMsg15Xmit = MyBase.Columns("chkMsg15Xmit")
            Me.columnchkMsg16Xmit = MyBase.Columns("chkMsg16Xmit")
            Me.columnchkMsg17Xmit = MyBase.Columns("chkMsg17Xmit")
            Me.columnchkMsg18Xmit = MyBase.Columns("chkMsg18Xmit")
            Me.columnchkMsg19Xmit = MyBase.Columns("chkMsg19Xmit")
            Me.columnchkMsg20Xmit = MyBase.Columns("chkMsg20Xmit")
            Me.columnchkMsg21Xmit = MyBase.Columns("chkMsg21Xmit")
            Me.columnchkMsg22Xmit = MyBase.Columns("chkMsg22Xmit")
            Me.columnchkMsg23Xmit = MyBase.Columns("chkMsg23Xmit")
            Me.columnchkMsg24Xmit = MyBase.Columns("chkMsg24Xmit")
            Me.columnchkMsg25Xmit = MyBase.Columns("chkMsg25Xmit")
            Me.columnchkMsg26Xmit = MyBase.Columns("chkMsg26Xmit")
            Me.columnchkOffPositionInd = MyBase.Columns("chkOffPositionInd")
            Me.columnAtoNStatus = MyBase.Columns("AtoNStatus")
            Me.columnchkVirtualAtonFlag = MyBase.Columns("chkVirtualAtonFlag")
            Me.columnchkLinkGPS = MyBase.Columns("chkLinkGPS")
            Me.columncmbGPS = MyBase.Columns("cmbGPS")
            Me.columnchkNoTI = MyBase.Columns("chkNoTI")
            Me.columnchkOSD = MyBase.Columns("chkOSD")
            Me.columnchkVDO = MyBase.Columns("chkVDO")
            Me.columntbDWT = MyBase.Columns("tbDWT")
            Me.columntbDOB = MyBase.Columns("tbDOB")
            Me.columntbFlag = MyBase.Columns("tbFlag")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columntbMMSI = New Global.System.Data.DataColumn("tbMMSI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbMMSI)
            Me.columntbName = New Global.System.Data.DataColumn("tbName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbName)
            Me.columntbCallSign = New Global.System.Data.DataColumn("tbCallSign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbCallSign)
            Me.columntbIMO_No = New Global.System.Data.DataColumn("tbIMO_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbIMO_No)
            Me.columncmbTypeOfShip = New Global.System.Data.DataColumn("cmbTypeOfShip", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbTypeOfShip)
            Me.columncmbTypeOfCargo = New Global.System.Data.DataColumn("cmbTypeOfCargo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbTypeOfCargo)
            Me.columncmbPositionDevice = New Global.System.Data.DataColumn("cmbPositionDevice", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbPositionDevice)
            Me.columncmbPositionAccuracy = New Global.System.Data.DataColumn("cmbPositionAccuracy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbPositionAccuracy)
            Me.columnchkRAIM = New Global.System.Data.DataColumn("chkRAIM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkRAIM)
            Me.columntbDim_A = New Global.System.Data.DataColumn("tbDim_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDim_A)
            Me.columntbDim_B = New Global.System.Data.DataColumn("tbDim_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDim_B)
            Me.columntbDim_C = New Global.System.Data.DataColumn("tbDim_C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDim_C)
            Me.columntbDim_D = New Global.System.Data.DataColumn("tbDim_D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDim_D)
            Me.columntbDestination = New Global.System.Data.DataColumn("tbDestination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDestination)
            Me.columndtpETA = New Global.System.Data.DataColumn("dtpETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtpETA)
            Me.columntbDraught = New Global.System.Data.DataColumn("tbDraught", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDraught)
            Me.columnchkClassB_Unit = New Global.System.Data.DataColumn("chkClassB_Unit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkClassB_Unit)
            Me.columnchkClassB_Display = New Global.System.Data.DataColumn("chkClassB_Display", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkClassB_Display)
            Me.columnchkClassB_DSC = New Global.System.Data.DataColumn("chkClassB_DSC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkClassB_DSC)
            Me.columnchkClassB_Band = New Global.System.Data.DataColumn("chkClassB_Band", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkClassB_Band)
            Me.columnchkClassB_Msg22 = New Global.System.Data.DataColumn("chkClassB_Msg22", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkClassB_Msg22)
            Me.columnchkAssignedMode = New Global.System.Data.DataColumn("chkAssignedMode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkAssignedMode)
            Me.columnchkDTE = New Global.System.Data.DataColumn("chkDTE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDTE)
            Me.columnCommStateSelFlag = New Global.System.Data.DataColumn("CommStateSelFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommStateSelFlag)
            Me.columnCommState = New Global.System.Data.DataColumn("CommState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommState)
            Me.columnAIS_VersionIndicator = New Global.System.Data.DataColumn("AIS_VersionIndicator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAIS_VersionIndicator)
            Me.columnAltitude_Sensor = New Global.System.Data.DataColumn("Altitude_Sensor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltitude_Sensor)
            Me.columnSAR_Flags = New Global.System.Data.DataColumn("SAR_Flags", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAR_Flags)
            Me.columnOut_of_Position = New Global.System.Data.DataColumn("Out_of_Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut_of_Position)
            Me.columnVirtual_Transmission = New Global.System.Data.DataColumn("Virtual_Transmission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirtual_Transmission)
            Me.columnLatitude = New Global.System.Data.DataColumn("Latitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatitude)
            Me.columnLongitude = New Global.System.Data.DataColumn("Longitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongitude)
            Me.columntbSOG = New Global.System.Data.DataColumn("tbSOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSOG)
            Me.columntbCOG = New Global.System.Data.DataColumn("tbCOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbCOG)
            Me.columntbHDG = New Global.System.Data.DataColumn("tbHDG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbHDG)
            Me.columntbROT = New Global.System.Data.DataColumn("tbROT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbROT)
            Me.columntbAltitude = New Global.System.Data.DataColumn("tbAltitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbAltitude)
            Me.columncmbNavStatus = New Global.System.Data.DataColumn("cmbNavStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbNavStatus)
            Me.columnchkSpecManInd = New Global.System.Data.DataColumn("chkSpecManInd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkSpecManInd)
            Me.columnchkOwnShip = New Global.System.Data.DataColumn("chkOwnShip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkOwnShip)
            Me.columncmbSelectedPort = New Global.System.Data.DataColumn("cmbSelectedPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSelectedPort)
            Me.columntbInterval1 = New Global.System.Data.DataColumn("tbInterval1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval1)
            Me.columntbInterval2 = New Global.System.Data.DataColumn("tbInterval2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval2)
            Me.columntbIntervalMessage18 = New Global.System.Data.DataColumn("tbIntervalMessage18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbIntervalMessage18)
            Me.columntbIntervalMessage19 = New Global.System.Data.DataColumn("tbIntervalMessage19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbIntervalMessage19)
            Me.columntbIntervalMessage24 = New Global.System.Data.DataColumn("tbIntervalMessage24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbIntervalMessage24)
            Me.columntbIntervalMessage14 = New Global.System.Data.DataColumn("tbIntervalMessage14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbIntervalMessage14)
            Me.columntbMsg14SafetyMessage = New Global.System.Data.DataColumn("tbMsg14SafetyMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbMsg14SafetyMessage)
            Me.columntbVendorId = New Global.System.Data.DataColumn("tbVendorId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbVendorId)
            Me.columnchkMsg1Xmit = New Global.System.Data.DataColumn("chkMsg1Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg1Xmit)
            Me.columnchkMsg2Xmit = New Global.System.Data.DataColumn("chkMsg2Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg2Xmit)
            Me.columnchkMsg3Xmit = New Global.System.Data.DataColumn("chkMsg3Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg3Xmit)
            Me.columnchkMsg4Xmit = New Global.System.Data.DataColumn("chkMsg4Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg4Xmit)
            Me.columnchkMsg5Xmit = New Global.System.Data.DataColumn("chkMsg5Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg5Xmit)
            Me.columnchkMsg6Xmit = New Global.System.Data.DataColumn("chkMsg6Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg6Xmit)
            Me.columnchkMsg7Xmit = New Global.System.Data.DataColumn("chkMsg7Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg7Xmit)
            Me.columnchkMsg8Xmit = New Global.System.Data.DataColumn("chkMsg8Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg8Xmit)
            Me.columnchkMsg9Xmit = New Global.System.Data.DataColumn("chkMsg9Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg9Xmit)
            Me.columnchkMsg10Xmit = New Global.System.Data.DataColumn("chkMsg10Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg10Xmit)
            Me.columnchkMsg11Xmit = New Global.System.Data.DataColumn("chkMsg11Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg11Xmit)
            Me.columnchkMsg12Xmit = New Global.System.Data.DataColumn("chkMsg12Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg12Xmit)
            Me.columnchkMsg13Xmit = New Global.System.Data.DataColumn("chkMsg13Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg13Xmit)
            Me.columnchkMsg14Xmit = New Global.System.Data.DataColumn("chkMsg14Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg14Xmit)
            Me.columnchkMsg15Xmit = New Global.System.Data.DataColumn("chkMsg15Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg15Xmit)
            Me.columnchkMsg16Xmit = New Global.System.Data.DataColumn("chkMsg16Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg16Xmit)
            Me.columnchkMsg17Xmit = New Global.System.Data.DataColumn("chkMsg17Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg17Xmit)
            Me.columnchkMsg18Xmit = New Global.System.Data.DataColumn("chkMsg18Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg18Xmit)
            Me.columnchkMsg19Xmit = New Global.System.Data.DataColumn("chkMsg19Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg19Xmit)
            Me.columnchkMsg20Xmit = New Global.System.Data.DataColumn("chkMsg20Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg20Xmit)
            Me.columnchkMsg21Xmit = New Global.System.Data.DataColumn("chkMsg21Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg21Xmit)
            Me.columnchkMsg22Xmit = New Global.System.Data.DataColumn("chkMsg22Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg22Xmit)
            Me.columnchkMsg23Xmit = New Global.System.Data.DataColumn("chkMsg23Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg23Xmit)
            Me.columnchkMsg24Xmit = New Global.System.Data.DataColumn("chkMsg24Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg24Xmit)
            Me.columnchkMsg25Xmit = New Global.System.Data.DataColumn("chkMsg25Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg25Xmit)
            Me.columnchkMsg26Xmit = New Global.System.Data.DataColumn("chkMsg26Xmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMsg26Xmit)
            Me.columnchkOffPositionInd = New Global.System.Data.DataColumn("chkOffPositionInd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkOffPositionInd)
            Me.columnAtoNStatus = New Global.System.Data.DataColumn("AtoNStatus", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAtoNStatus)
            Me.columnchkVirtualAtonFlag = New Global.System.Data.DataColumn("chkVirtualAtonFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkVirtualAtonFlag)
            Me.columnchkLinkGPS = New Global.System.Data.DataColumn("chkLinkGPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkLinkGPS)
            Me.columncmbGPS = New Global.System.Data.DataColumn("cmbGPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbGPS)
            Me.columnchkNoTI = New Global.System.Data.DataColumn("chkNoTI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkNoTI)
            Me.columnchkOSD = New Global.System.Data.DataColumn("chkOSD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkOSD)
            Me.columnchkVDO = New Global.System.Data.DataColumn("chkVDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkVDO)
            Me.columntbDWT = New Global.System.Data.DataColumn("tbDWT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDWT)
            Me.columntbDOB = New Global.System.Data.DataColumn("tbDOB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDOB)
            Me.columntbFlag = New Global.System.Data.DataColumn("tbFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbFlag)
            Me.columncmbPositionDevice.AllowDBNull = false
            Me.columncmbPositionDevice.DefaultValue = CType(0,Integer)
            Me.columncmbPositionAccuracy.AllowDBNull = false
            Me.columncmbPositionAccuracy.DefaultValue = CType(0,Integer)
        End Sub
    End Class

    Partial Public Class dtOSDRow
        Private tabledtOSD As dtOSDDataTable
        Private tableAIS As dtOSDDataTable
        Private tableOSD As dtOSDDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtOSD = CType(Me.Table,dtOSDDataTable)
            Me.tableAIS = Me.tabledtOSD
            Me.tableOSD = Me.tabledtOSD
        End Sub
    End Class
End Class
