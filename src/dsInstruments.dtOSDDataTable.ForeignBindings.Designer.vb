<Global.System.Serializable(),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtOSDDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtOSDRow)
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns()
            Me.columnIdAcqSet = MyBase.Columns("IdAcqSet")
            Me.columnIdOSD = MyBase.Columns("IdOSD")
            Me.columnDateTime = MyBase.Columns("DateTime")
            Me.columnAlgorithm = MyBase.Columns("Algorithm")
            Me.columnMinDepth = MyBase.Columns("MinDepth")
            Me.columnSayErrOnMinDepth = MyBase.Columns("SayErrOnMinDepth")
            Me.columnSayWarnOnMinDepth = MyBase.Columns("SayWarnOnMinDepth")
            Me.columnSlope = MyBase.Columns("Slope")
            Me.columnOffset = MyBase.Columns("Offset")
            Me.columnSayErrOffOutOfRange = MyBase.Columns("SayErrOffOutOfRange")
            Me.columnPingNumber = MyBase.Columns("PingNumber")
            Me.columnPingTimeStampMicrosec = MyBase.Columns("PingTimeStampMicrosec")
            Me.columnObseichoUsed = MyBase.Columns("ObseichoUsed")
            Me.columnROVused = MyBase.Columns("ROVused")
            Me.columnAUVused = MyBase.Columns("AUVused")
            Me.columnOnlineWCextraction = MyBase.Columns("OnlineWCextraction")
            Me.columnDraft = MyBase.Columns("Draft")
            Me.columnSayErrDraft = MyBase.Columns("SayErrDraft")
            Me.columnDraftOld = MyBase.Columns("DraftOld")
            Me.columnAlimCurrentA = MyBase.Columns("AlimCurrentA")
            Me.columnPingRate = MyBase.Columns("PingRate")
            Me.columnDetBottomAcross = MyBase.Columns("DetBottomAcross")
            Me.columnDetBottomAlong = MyBase.Columns("DetBottomAlong")
            Me.columnDetBottomNrm = MyBase.Columns("DetBottomNrm")
            Me.columnSalChartLoaded = MyBase.Columns("SalChartLoaded")
            Me.columnMCAngle = MyBase.Columns("MCAngle")
            Me.columnNomineRoll = MyBase.Columns("NomineRoll")
            Me.columnNominePitch = MyBase.Columns("NominePitch")
            Me.columnNomineHeading = MyBase.Columns("NomineHeading")
            Me.columnRollCumulationSet = MyBase.Columns("RollCumulationSet")
            Me.columnCTF = MyBase.Columns("CTF")
            Me.columnEstimatedDelayMsec = MyBase.Columns("EstimatedDelayMsec")
            Me.columnRemoveDelay = MyBase.Columns("RemoveDelay")
            Me.columnFilterType = MyBase.Columns("FilterType")
            Me.columnHuillage = MyBase.Columns("Huillage")
            Me.columnAbsorptionCoeffdBm = MyBase.Columns("AbsorptionCoeffdBm")
            Me.columnEquivTransmPowerW = MyBase.Columns("EquivTransmPowerW")
            Me.columnDefaultNrmGW = MyBase.Columns("DefaultNrmGW")
            Me.columnDefaultAcrossGW = MyBase.Columns("DefaultAcrossGW")
            Me.columnMaxDepth = MyBase.Columns("MaxDepth")
        End Sub

    End Class

End Class
