'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtGPSDataTable
        Inherits Global.System.Data.TypedTableBase(Of GpsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitClass()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCNSTypeID = MyBase.Columns("CNSTypeID")
            Me.columnMemberNumber = MyBase.Columns("MemberNumber")
            Me.columnMADDOGNumber = MyBase.Columns("MADDOGNumber")
            Me.columnShipCallSign = MyBase.Columns("ShipCallSign")
            Me.columnIPAddress = MyBase.Columns("IPAddress")
            Me.columnPort = MyBase.Columns("Port")
            Me.columnSourceType = MyBase.Columns("SourceType")
            Me.columnPortName = MyBase.Columns("PortName")
            Me.columnConnectorType = MyBase.Columns("ConnectorType")
            Me.columnBaudRate = MyBase.Columns("BaudRate")
            Me.columnDataBits = MyBase.Columns("DataBits")
            Me.columnStopBits = MyBase.Columns("StopBits")
            Me.columnStopBitSE = MyBase.Columns("StopBitSE")
            Me.columnParity = MyBase.Columns("Parity")
            Me.columnParitySE = MyBase.Columns("ParitySE")
            Me.columnDataLength = MyBase.Columns("DataLength")
            Me.columnDataLengthSE = MyBase.Columns("DataLengthSE")
            Me.columnHandShaking = MyBase.Columns("HandShaking")
            Me.columnHandShakingSE = MyBase.Columns("HandShakingSE")
            Me.columnUseSLSS7ID = MyBase.Columns("UseSLSS7ID")
            Me.columnSLSS7ID = MyBase.Columns("SLSS7ID")
            Me.columnNMEASentence = MyBase.Columns("NMEASentence")
            Me.columnLatDegrees = MyBase.Columns("LatDegrees")
            Me.columnLatMinutes = MyBase.Columns("LatMinutes")
            Me.columnLatSeconds = MyBase.Columns("LatSeconds")
            Me.columnLonDegrees = MyBase.Columns("LonDegrees")
            Me.columnLonMinutes = MyBase.Columns("LonMinutes")
            Me.columnLonSeconds = MyBase.Columns("LonSeconds")
            Me.columnCourseOG = MyBase.Columns("CourseOG")
            Me.columnSpeedOG = MyBase.Columns("SpeedOG")
            Me.columnVoyageCounter = MyBase.Columns("VoyageCounter")
            Me.columnHeading = MyBase.Columns("Heading")
            Me.columnRateOfTurn = MyBase.Columns("RateOfTurn")
            Me.columnUTCTime = MyBase.Columns("UTCTime")
            Me.columnHeaderTag = MyBase.Columns("HeaderTag")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnUseSLSTimeSource = MyBase.Columns("UseSLSTimeSource")
            Me.columnSLSTimeSource = MyBase.Columns("SLSTimeSource")
            Me.columnMaxRecords = MyBase.Columns("MaxRecords")
            Me.columnstrIPAddresses = MyBase.Columns("strIPAddresses")
            Me.columnstrPortNames = MyBase.Columns("strPortNames")
            Me.columnIPAddresses = MyBase.Columns("IPAddresses")
            Me.columnstrConnectorTypes = MyBase.Columns("strConnectorTypes")
            Me.columnstrNMEASentences = MyBase.Columns("strNMEASentences")
            Me.columnstrCNSTypes = MyBase.Columns("strCNSTypes")
            Me.columnstrSourceTypes = MyBase.Columns("strSourceTypes")
            Me.columnstrSLSSourceAddresses = MyBase.Columns("strSLSSourceAddresses")
            Me.columnstrSLSTimeOrigins = MyBase.Columns("strSLSTimeOrigins")
            Me.columnExpectedNMEANames = MyBase.Columns("ExpectedNMEANames")
            Me.columnSimulationsDirectory = MyBase.Columns("SimulationsDirectory")
        End Sub
        
    End Class
    
End Class
