Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSettings"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtGeneralSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGeneralSettingsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me.columnStreth = New Global.System.Data.DataColumn("Streth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreth)
            Me.columnTargetAzimuth = New Global.System.Data.DataColumn("TargetAzimuth", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetAzimuth)
            Me.columnWidthTarget = New Global.System.Data.DataColumn("WidthTarget", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidthTarget)
            Me.columnWidthTail = New Global.System.Data.DataColumn("WidthTail", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidthTail)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnColorTarget = New Global.System.Data.DataColumn("ColorTarget", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorTarget)
            Me.columnColorTail = New Global.System.Data.DataColumn("ColorTail", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorTail)
            Me.columnColorOwnShip = New Global.System.Data.DataColumn("ColorOwnShip", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorOwnShip)
            Me.columnColorText = New Global.System.Data.DataColumn("ColorText", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorText)
            Me.columnColorLists = New Global.System.Data.DataColumn("ColorLists", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorLists)
            Me.columnColorBackground = New Global.System.Data.DataColumn("ColorBackground", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorBackground)
            Me.columnColorBorders = New Global.System.Data.DataColumn("ColorBorders", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorBorders)
            Me.columnColorShield = New Global.System.Data.DataColumn("ColorShield", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorShield)
            Me.columnTailType = New Global.System.Data.DataColumn("TailType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTailType)
            Me.columnTailLength = New Global.System.Data.DataColumn("TailLength", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTailLength)
            Me.columnTailIntensity = New Global.System.Data.DataColumn("TailIntensity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTailIntensity)
            Me.columnDZForGraph = New Global.System.Data.DataColumn("DZForGraph", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDZForGraph)
            Me.columnDZForText = New Global.System.Data.DataColumn("DZForText", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDZForText)
            Me.columnWidthCircleRadar = New Global.System.Data.DataColumn("WidthCircleRadar", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidthCircleRadar)
            Me.columnFontName = New Global.System.Data.DataColumn("FontName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontName)
            Me.columnFontSize = New Global.System.Data.DataColumn("FontSize", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontSize)
            Me.columnSmoothing = New Global.System.Data.DataColumn("Smoothing", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoothing)
            Me.columnLPFR = New Global.System.Data.DataColumn("LPFR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLPFR)
            Me.columnLPFCPA = New Global.System.Data.DataColumn("LPFCPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLPFCPA)
            Me.columnLPFTCPA = New Global.System.Data.DataColumn("LPFTCPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLPFTCPA)
            Me.columnSIC = New Global.System.Data.DataColumn("SIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIC)
            Me.columnSIC_TCPA_CPA = New Global.System.Data.DataColumn("SIC_TCPA_CPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIC_TCPA_CPA)
            Me.columnJUMPLONLAT = New Global.System.Data.DataColumn("JUMPLONLAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJUMPLONLAT)
            Me.columnVirtaulsAISs_Target_UseFullNameVessel = New Global.System.Data.DataColumn("VirtaulsAISs_Target_UseFullNameVessel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirtaulsAISs_Target_UseFullNameVessel)
            Me.columnVirtaulsAISs_Target_LenghtVessel = New Global.System.Data.DataColumn("VirtaulsAISs_Target_LenghtVessel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirtaulsAISs_Target_LenghtVessel)
            Me.columnVirtaulsAISs_OwnShip_UseFullNameVessel = New Global.System.Data.DataColumn("VirtaulsAISs_OwnShip_UseFullNameVessel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirtaulsAISs_OwnShip_UseFullNameVessel)
            Me.columnVirtaulsAISs_OwnShip_LenghtVessel = New Global.System.Data.DataColumn("VirtaulsAISs_OwnShip_LenghtVessel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirtaulsAISs_OwnShip_LenghtVessel)
            Me.columnAISsTarget_UseNameCallSign = New Global.System.Data.DataColumn("AISsTarget_UseNameCallSign", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAISsTarget_UseNameCallSign)
            Me.columnUNIX_Start = New Global.System.Data.DataColumn("UNIX_Start", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIX_Start)
            Me.columnUNIX_Stop = New Global.System.Data.DataColumn("UNIX_Stop", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIX_Stop)
            Me.columnUseSART_SAR_OnTracksVirtual = New Global.System.Data.DataColumn("UseSART_SAR_OnTracksVirtual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseSART_SAR_OnTracksVirtual)
            Me.columnCpaTarget = New Global.System.Data.DataColumn("CpaTarget", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpaTarget)
            Me.columnTcpaTarget = New Global.System.Data.DataColumn("TcpaTarget", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTcpaTarget)
            Me.columnForInternalUse_UseHeading_IF_SOG_more_Than_05 = New Global.System.Data.DataColumn("ForInternalUse_UseHeading_IF_SOG_more_Than_05", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForInternalUse_UseHeading_IF_SOG_more_Than_05)
            Me.columnForInternalUse_UseSOGInformationIfNoCogExisted = New Global.System.Data.DataColumn("ForInternalUse_UseSOGInformationIfNoCogExisted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForInternalUse_UseSOGInformationIfNoCogExisted)
            Me.columnUseRadarPositions = New Global.System.Data.DataColumn("UseRadarPositions", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseRadarPositions)
            Me.columnRadarPositions = New Global.System.Data.DataColumn("RadarPositions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadarPositions)
            Me.columnUseRadarPositionsOnlyOneRadar = New Global.System.Data.DataColumn("UseRadarPositionsOnlyOneRadar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseRadarPositionsOnlyOneRadar)
            Me.columnRadarPositionsUseID = New Global.System.Data.DataColumn("RadarPositionsUseID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadarPositionsUseID)
        End Sub
    End Class
    
End Class
