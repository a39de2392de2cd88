'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTargetRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns2()
            Me.columnID = MyBase.Columns("ID")
            Me.columnValid = MyBase.Columns("Valid")
            Me.columnMMSI = MyBase.Columns("MMSI")
            Me.columnIMO = MyBase.Columns("IMO")
            Me.columnCallSign = MyBase.Columns("CallSign")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTargetType = MyBase.Columns("TargetType")
            Me.columnLastUpdate = MyBase.Columns("LastUpdate")
            Me.columnSOG = MyBase.Columns("SOG")
            Me.columnCOG = MyBase.Columns("COG")
            Me.columnROT = MyBase.Columns("ROT")
            Me.columnLatitude = MyBase.Columns("Latitude")
            Me.columnLongitude = MyBase.Columns("Longitude")
            Me.columnPositionAccuracy = MyBase.Columns("PositionAccuracy")
            Me.columnMCP = MyBase.Columns("MCP")
            Me.columnDTE = MyBase.Columns("DTE")
            Me.columnHeading = MyBase.Columns("Heading")
            Me.columnSync = MyBase.Columns("Sync")
            Me.columnTurn = MyBase.Columns("Turn")
            Me.columnAISVersion = MyBase.Columns("AISVersion")
            Me.columnFixType = MyBase.Columns("FixType")
            Me.columnESTRadio = MyBase.Columns("ESTRadio")
            Me.columnName = MyBase.Columns("Name")
            Me.columnShipType = MyBase.Columns("ShipType")
            Me.columnPosRefFromBow = MyBase.Columns("PosRefFromBow")
            Me.columnPosRefFromStarboard = MyBase.Columns("PosRefFromStarboard")
            Me.columnLength = MyBase.Columns("Length")
            Me.columnWidth = MyBase.Columns("Width")
            Me.columnDraft = MyBase.Columns("Draft")
            Me.columnDestination = MyBase.Columns("Destination")
            Me.columnETA = MyBase.Columns("ETA")
            Me.columnETADay = MyBase.Columns("ETADay")
            Me.columnETAHour = MyBase.Columns("ETAHour")
            Me.columnETAMinute = MyBase.Columns("ETAMinute")
            Me.columnETAMonth = MyBase.Columns("ETAMonth")
            Me.columnSourceID = MyBase.Columns("SourceID")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnShiptypeAIS = MyBase.Columns("ShiptypeAIS")
            Me._columnLastUpdateClock = MyBase.Columns("LastUpdateClock")
            Me._columnHistory = MyBase.Columns("History")
            Me._columnLastReceivedHistorical = MyBase.Columns("LastReceivedHistorical")
            Me._columnSimTarget = MyBase.Columns("SimTarget")
            Me._columnShiptypeAISName = MyBase.Columns("ShiptypeAISName")
            Me._columnTehnicalType = MyBase.Columns("TehnicalType")
            Me._columnBuilt = MyBase.Columns("Built")
            Me._columnLastUpdateSource = MyBase.Columns("LastUpdateSource")
            Me._columnPropulsion = MyBase.Columns("Propulsion")
            Me._columnNumberOfEngines = MyBase.Columns("NumberOfEngines")
            Me._columnPropellers = MyBase.Columns("Propellers")
            Me._columnPower = MyBase.Columns("Power")
            Me._columnHasBowThruster = MyBase.Columns("HasBowThruster")
            Me._columnTonnage = MyBase.Columns("Tonnage")
            Me._columnDeckMaterial = MyBase.Columns("DeckMaterial")
            Me._columnPassengers = MyBase.Columns("Passengers")
            Me._columnPeoples = MyBase.Columns("Peoples")
            Me._columnCars = MyBase.Columns("Cars")
            Me._columnContainers = MyBase.Columns("Containers")
            Me._columnLiquids = MyBase.Columns("Liquids")
            Me._columnGas = MyBase.Columns("Gas")
            Me._columnComments = MyBase.Columns("Comments")
            Me._columnLastUpdateSourceType = MyBase.Columns("LastUpdateSourceType")
            Me._columnTurnStarboard = MyBase.Columns("TurnStarboard")
            Me._columnMark18HumanName = MyBase.Columns("Mark18HumanName")
            Me._columnHideLabel = MyBase.Columns("HideLabel")
            Me._columnCustomName = MyBase.Columns("CustomName")
            Me._columnHideCustomName = MyBase.Columns("HideCustomName")
            Me._columnIsInvisible = MyBase.Columns("IsInvisible")
            Me._columnGeoFenceFlags = MyBase.Columns("GeoFenceFlags")
            Me._columnAlarm = MyBase.Columns("Alarm")
            Me._columnAlarmFlags = MyBase.Columns("AlarmFlags")
        End Sub
        
    End Class
    
End Class
