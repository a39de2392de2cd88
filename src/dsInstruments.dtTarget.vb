' dtTarget members no piece holds: column fields, the column properties after Longitude, Count,
' Item, the RowChanging/RowChanged events and the binding (InitializeColumns2; the piece
' dsInstruments.dtTargetDataTable.ForeignBindings.Designer.vb holds another table's binding under that name), and dtTargetRow's
' table fields and constructor.
Partial Public Class dsInstruments

    Partial Public Class dtTargetDataTable
        ' The build (InitializeColumns) fills these fields; InitializeColumns2 binds the column fields.
        Private columnField1 As Global.System.Data.DataColumn
        Private columnField2 As Global.System.Data.DataColumn
        Private columnNational_GroupSN As Global.System.Data.DataColumn
        Private columnLoRaRSSI As Global.System.Data.DataColumn
        Private columnAIS_NavStatus As Global.System.Data.DataColumn
        Private columnField6 As Global.System.Data.DataColumn
        Private columnField7 As Global.System.Data.DataColumn
        Private columnAIS_Callsign As Global.System.Data.DataColumn
        Private columnIsVisible As Global.System.Data.DataColumn
        Private columnField10 As Global.System.Data.DataColumn
        Private columnField11 As Global.System.Data.DataColumn
        Private columnField12 As Global.System.Data.DataColumn
        Private columnField13 As Global.System.Data.DataColumn
        Private columnLatLonExtrapolationType As Global.System.Data.DataColumn
        Private columnField15 As Global.System.Data.DataColumn
        Private columnField16 As Global.System.Data.DataColumn
        Private columnField17 As Global.System.Data.DataColumn
        Private columnAIS_RSSI As Global.System.Data.DataColumn
        Private columnField19 As Global.System.Data.DataColumn
        Private columnSrcType As Global.System.Data.DataColumn
        Private columnAIS_Class As Global.System.Data.DataColumn
        Private columnHgtMast As Global.System.Data.DataColumn
        Private columnField23 As Global.System.Data.DataColumn
        Private columnField24 As Global.System.Data.DataColumn
        Private columnField25 As Global.System.Data.DataColumn
        Private columnField26 As Global.System.Data.DataColumn
        Private columnSOGExtrapolType As Global.System.Data.DataColumn
        Private columnField28 As Global.System.Data.DataColumn
        Private columnField29 As Global.System.Data.DataColumn
        Private columnField30 As Global.System.Data.DataColumn
        Private columnField31 As Global.System.Data.DataColumn
        Private columnField32 As Global.System.Data.DataColumn
        Private columnField33 As Global.System.Data.DataColumn
        Private columnBattery As Global.System.Data.DataColumn
        Private columnField35 As Global.System.Data.DataColumn
        Private columnField36 As Global.System.Data.DataColumn
        Private columnField37 As Global.System.Data.DataColumn
        Private columnField38 As Global.System.Data.DataColumn
        Private columnAIS_ShipType As Global.System.Data.DataColumn
        Private columnDraft As Global.System.Data.DataColumn
        Private columnField41 As Global.System.Data.DataColumn
        Private columnField42 As Global.System.Data.DataColumn
        Private columnField43 As Global.System.Data.DataColumn
        Private columnField44 As Global.System.Data.DataColumn
        Private columnField45 As Global.System.Data.DataColumn
        Private columnAIS_ExtrapolationType As Global.System.Data.DataColumn
        Private columnNational_ShipType As Global.System.Data.DataColumn
        Private columnField48 As Global.System.Data.DataColumn
        Private columnTimestampOrSource As Global.System.Data.DataColumn
        Private columnNAME As Global.System.Data.DataColumn
        Private columnField51 As Global.System.Data.DataColumn
        Private columnLenght As Global.System.Data.DataColumn
        Private columnField53 As Global.System.Data.DataColumn
        Private columnField54 As Global.System.Data.DataColumn
        Private columnField55 As Global.System.Data.DataColumn
        Private columnField56 As Global.System.Data.DataColumn
        Private columnField57 As Global.System.Data.DataColumn
        Private columnField58 As Global.System.Data.DataColumn
        Private columnField59 As Global.System.Data.DataColumn
        Private columnField60 As Global.System.Data.DataColumn
        Private columnProcess As Global.System.Data.DataColumn
        Private columnField62 As Global.System.Data.DataColumn
        Private columnField63 As Global.System.Data.DataColumn
        Private columnField64 As Global.System.Data.DataColumn
        Private columnField65 As Global.System.Data.DataColumn
        Private columnAISChannel As Global.System.Data.DataColumn
        Private columnField67 As Global.System.Data.DataColumn
        Private columnField68 As Global.System.Data.DataColumn
        Private columnField69 As Global.System.Data.DataColumn
        Private columnField70 As Global.System.Data.DataColumn
        Private columnField71 As Global.System.Data.DataColumn
        Private columnMMSI_ As Global.System.Data.DataColumn
        Private columnField73 As Global.System.Data.DataColumn
        Private columnHDG As Global.System.Data.DataColumn
        Private columnField75 As Global.System.Data.DataColumn
        Private columnLR As Global.System.Data.DataColumn
        Private columnField77 As Global.System.Data.DataColumn
        Private columnField78 As Global.System.Data.DataColumn
        Private columnNationalGeoFenceGroupMasks As Global.System.Data.DataColumn
        Private columnAIS_Timestamp As Global.System.Data.DataColumn
        Private columnCourse As Global.System.Data.DataColumn
        Private columnActive As Global.System.Data.DataColumn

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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtTargetRow
            Get
                Return CType(Me.Rows(index),dtTargetRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtTargetRowChanging As dtTargetRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtTargetRowChanged As dtTargetRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns2()
            Me.columnID = MyBase.Columns(Localization.ColumnNames.GetString(43084))
            Me.columnType = MyBase.Columns(Localization.ColumnNames.GetString(22910))
            Me.columntbMMSI = MyBase.Columns(Localization.ColumnNames.GetString(1338))
            Me.columntbName = MyBase.Columns(Localization.ColumnNames.GetString(4234))
            Me.columntbCallSign = MyBase.Columns(Localization.ColumnNames.GetString(4160))
            Me.columntbIMO_No = MyBase.Columns(Localization.ColumnNames.GetString(22804))
            Me.columncmbTypeOfShip = MyBase.Columns(Localization.ColumnNames.GetString(4004))
            Me.columncmbTypeOfCargo = MyBase.Columns(Localization.ColumnNames.GetString(2730))
            Me.columncmbPositionDevice = MyBase.Columns(Localization.ColumnNames.GetString(2082))
            Me.columncmbPositionAccuracy = MyBase.Columns(Localization.ColumnNames.GetString(2192))
            Me.columnchkRAIM = MyBase.Columns(Localization.ColumnNames.GetString(950))
            Me.columntbDim_A = MyBase.Columns(Localization.ColumnNames.GetString(43520))
            Me.columntbDim_B = MyBase.Columns(Localization.ColumnNames.GetString(43538))
            Me.columntbDim_C = MyBase.Columns(Localization.ColumnNames.GetString(43556))
            Me.columntbDim_D = MyBase.Columns(Localization.ColumnNames.GetString(43574))
            Me.columntbDestination = MyBase.Columns(Localization.ColumnNames.GetString(724))
            Me.columndtpETA = MyBase.Columns(Localization.ColumnNames.GetString(596))
            Me.columntbDraught = MyBase.Columns(Localization.ColumnNames.GetString(1088))
            Me.columnchkClassB_Unit = MyBase.Columns(Localization.ColumnNames.GetString(43592))
            Me.columnchkClassB_Display = MyBase.Columns(Localization.ColumnNames.GetString(43624))
            Me.columnchkClassB_DSC = MyBase.Columns(Localization.ColumnNames.GetString(43662))
            Me.columnchkClassB_Band = MyBase.Columns(Localization.ColumnNames.GetString(43692))
            Me.columnchkClassB_Msg22 = MyBase.Columns(Localization.ColumnNames.GetString(43724))
            Me.columnchkAssignedMode = MyBase.Columns(Localization.ColumnNames.GetString(43758))
            Me.columnchkDTE = MyBase.Columns(Localization.ColumnNames.GetString(10096))
            Me.columnCommStateSelFlag = MyBase.Columns(Localization.ColumnNames.GetString(43792))
            Me.columnCommState = MyBase.Columns(Localization.ColumnNames.GetString(43828))
            Me.columnAIS_VersionIndicator = MyBase.Columns(Localization.ColumnNames.GetString(43850))
            Me.columnAltitude_Sensor = MyBase.Columns(Localization.ColumnNames.GetString(43894))
            Me.columnSAR_Flags = MyBase.Columns(Localization.ColumnNames.GetString(43928))
            Me.columnOut_of_Position = MyBase.Columns(Localization.ColumnNames.GetString(43950))
            Me.columnVirtual_Transmission = MyBase.Columns(Localization.ColumnNames.GetString(43984))
            Me.columnLatitude = MyBase.Columns(Localization.ColumnNames.GetString(6774))
            Me.columnLongitude = MyBase.Columns(Localization.ColumnNames.GetString(6736))
            Me.columntbSOG = MyBase.Columns(Localization.ColumnNames.GetString(6614))
            Me.columntbCOG = MyBase.Columns(Localization.ColumnNames.GetString(6666))
            Me.columntbHDG = MyBase.Columns(Localization.ColumnNames.GetString(6520))
            Me.columntbROT = MyBase.Columns(Localization.ColumnNames.GetString(5500))
            Me.columntbAltitude = MyBase.Columns(Localization.ColumnNames.GetString(17848))
            Me.columncmbNavStatus = MyBase.Columns(Localization.ColumnNames.GetString(6318))
            Me.columnchkSpecManInd = MyBase.Columns(Localization.ColumnNames.GetString(5514))
            Me.columnchkOwnShip = MyBase.Columns(Localization.ColumnNames.GetString(894))
            Me.columncmbSelectedPort = MyBase.Columns(Localization.ColumnNames.GetString(21924))
            Me.columntbInterval1 = MyBase.Columns(Localization.ColumnNames.GetString(44028))
            Me.columntbInterval2 = MyBase.Columns(Localization.ColumnNames.GetString(44054))
            Me.columntbIntervalMessage18 = MyBase.Columns(Localization.ColumnNames.GetString(11152))
            Me.columntbIntervalMessage19 = MyBase.Columns(Localization.ColumnNames.GetString(11194))
            Me.columntbIntervalMessage24 = MyBase.Columns(Localization.ColumnNames.GetString(11068))
            Me.columntbIntervalMessage14 = MyBase.Columns(Localization.ColumnNames.GetString(11110))
            Me.columntbMsg14SafetyMessage = MyBase.Columns(Localization.ColumnNames.GetString(44080))
            Me.columntbVendorId = MyBase.Columns(Localization.ColumnNames.GetString(9912))
            Me.columnchkMsg1Xmit = MyBase.Columns(Localization.ColumnNames.GetString(5444))
            Me.columnchkMsg2Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44124))
            Me.columnchkMsg3Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44150))
            Me.columnchkMsg4Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44176))
            Me.columnchkMsg5Xmit = MyBase.Columns(Localization.ColumnNames.GetString(6848))
            Me.columnchkMsg6Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44202))
            Me.columnchkMsg7Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44228))
            Me.columnchkMsg8Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44254))
            Me.columnchkMsg9Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44280))
            Me.columnchkMsg10Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44306))
            Me.columnchkMsg11Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44334))
            Me.columnchkMsg12Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44362))
            Me.columnchkMsg13Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44390))
            Me.columnchkMsg14Xmit = MyBase.Columns(Localization.ColumnNames.GetString(9702))
            Me.columnchkMsg15Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44418))
            Me.columnchkMsg16Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44446))
            Me.columnchkMsg17Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44474))
            Me.columnchkMsg18Xmit = MyBase.Columns(Localization.ColumnNames.GetString(9790))
            Me.columnchkMsg19Xmit = MyBase.Columns(Localization.ColumnNames.GetString(9746))
            Me.columnchkMsg20Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44502))
            Me.columnchkMsg21Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44530))
            Me.columnchkMsg22Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44558))
            Me.columnchkMsg23Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44586))
            Me.columnchkMsg24Xmit = MyBase.Columns(Localization.ColumnNames.GetString(9834))
            Me.columnchkMsg25Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44614))
            Me.columnchkMsg26Xmit = MyBase.Columns(Localization.ColumnNames.GetString(44642))
            Me.columnchkOffPositionInd = MyBase.Columns(Localization.ColumnNames.GetString(44670))
            Me.columnAtoNStatus = MyBase.Columns(Localization.ColumnNames.GetString(44708))
            Me.columnchkVirtualAtonFlag = MyBase.Columns(Localization.ColumnNames.GetString(44732))
            Me.columnchkLinkGPS = MyBase.Columns(Localization.ColumnNames.GetString(7088))
            Me.columncmbGPS = MyBase.Columns(Localization.ColumnNames.GetString(7072))
            Me.columnchkNoTI = MyBase.Columns(Localization.ColumnNames.GetString(5350))
        End Sub
    End Class

    Partial Public Class dtTargetRow
        Private tabledtTarget As dtTargetDataTable
        Private tabTarget As dtTargetDataTable
        Private tableTarget As dtTargetDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtTarget = CType(Me.Table,dtTargetDataTable)
            Me.tabTarget = Me.tabledtTarget
            Me.tableTarget = Me.tabledtTarget
        End Sub
    End Class
End Class
