Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtGeneralSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGeneralSettingsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtGeneralSettingsRow(ByVal tbMagVar As String, ByVal rbMagVarEast As String, ByVal rbMagVarWest As String, ByVal tbUTCoffset As String, ByVal rbNauticalMiles As String, ByVal rbKilometers As String, ByVal rbVersion220 As String, ByVal rbVersion230 As String, ByVal tbDiffAge As String, ByVal tbDiffStation As String, ByVal cmbLocalDatumCode As String, ByVal tbSubdivision As String, ByVal cmbRefDatumCode As String, ByVal tbLatOffset As String, ByVal cmbNS As String, ByVal tbLonOffset As String, ByVal cmbEW As String, ByVal tbAltOffset As String, ByVal tbLogFilePath As String, ByVal udCCMaxVelocity As String, ByVal udCCMaxAltitude As String, ByVal udCCMaxRudder As String, ByVal udInitRange As String, ByVal tbInitLatPos As String, ByVal tbInitLonPos As String, ByVal rbSaveAlways As String, ByVal rbSaveNever As String, ByVal rbSaveAsk As String, ByVal chkLogDateTime As String, ByVal chkLogObjectID As String, ByVal chkLogPort As String, ByVal chkNGW1 As String, ByVal cmbNGW1Port As String, ByVal chkNGT1 As String, ByVal cmbNGT1Port As String, ByVal chkNewVersion As String, ByVal udNoOfDecimalsLatLon As String, ByVal rbUTCReal As String, ByVal rbUTCTweaked As String, ByVal chkAltitudeSim As String, ByVal chkAutoStart As String, ByVal chkApplyROTtoVDO As String, ByVal rbChannelA As String, ByVal rbChannelB As String, ByVal rbChannelAlternate As String, ByVal chkInclude24B As String, ByVal chkCheckSentenceLength As String, ByVal chkMulticastPrefix As String, ByVal chk_c As String, ByVal chk_n As String, ByVal chk_s As String, ByVal chk_g As String, ByVal chkSendTagBlock As String, ByVal chkIncludeBAM As String) As dtGeneralSettingsRow
            Dim rowdtGeneralSettingsRow As dtGeneralSettingsRow = CType(Me.NewRow,dtGeneralSettingsRow)
            Dim columnValuesArray() As Object = New Object() {tbMagVar, rbMagVarEast, rbMagVarWest, tbUTCoffset, rbNauticalMiles, rbKilometers, rbVersion220, rbVersion230, tbDiffAge, tbDiffStation, cmbLocalDatumCode, tbSubdivision, cmbRefDatumCode, tbLatOffset, cmbNS, tbLonOffset, cmbEW, tbAltOffset, tbLogFilePath, udCCMaxVelocity, udCCMaxAltitude, udCCMaxRudder, udInitRange, tbInitLatPos, tbInitLonPos, rbSaveAlways, rbSaveNever, rbSaveAsk, chkLogDateTime, chkLogObjectID, chkLogPort, chkNGW1, cmbNGW1Port, chkNGT1, cmbNGT1Port, chkNewVersion, udNoOfDecimalsLatLon, rbUTCReal, rbUTCTweaked, chkAltitudeSim, chkAutoStart, chkApplyROTtoVDO, rbChannelA, rbChannelB, rbChannelAlternate, chkInclude24B, chkCheckSentenceLength, chkMulticastPrefix, chk_c, chk_n, chk_s, chk_g, chkSendTagBlock, chkIncludeBAM}
            rowdtGeneralSettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtGeneralSettingsRow)
            Return rowdtGeneralSettingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtGeneralSettingsDataTable = CType(MyBase.Clone,dtGeneralSettingsDataTable)
            cln.InitClass
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtGeneralSettingsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitClass()
            Me.columntbMagVar = MyBase.Columns("tbMagVar")
            Me.columnrbMagVarEast = MyBase.Columns("rbMagVarEast")
            Me.columnrbMagVarWest = MyBase.Columns("rbMagVarWest")
            Me.columntbUTCoffset = MyBase.Columns("tbUTCoffset")
            Me.columnrbNauticalMiles = MyBase.Columns("rbNauticalMiles")
            Me.columnrbKilometers = MyBase.Columns("rbKilometers")
            Me.columnrbVersion220 = MyBase.Columns("rbVersion220")
            Me.columnrbVersion230 = MyBase.Columns("rbVersion230")
            Me.columntbDiffAge = MyBase.Columns("tbDiffAge")
            Me.columntbDiffStation = MyBase.Columns("tbDiffStation")
            Me.columncmbLocalDatumCode = MyBase.Columns("cmbLocalDatumCode")
            Me.columntbSubdivision = MyBase.Columns("tbSubdivision")
            Me.columncmbRefDatumCode = MyBase.Columns("cmbRefDatumCode")
            Me.columntbLatOffset = MyBase.Columns("tbLatOffset")
            Me.columncmbNS = MyBase.Columns("cmbNS")
            Me.columntbLonOffset = MyBase.Columns("tbLonOffset")
            Me.columncmbEW = MyBase.Columns("cmbEW")
            Me.columntbAltOffset = MyBase.Columns("tbAltOffset")
            Me.columntbLogFilePath = MyBase.Columns("tbLogFilePath")
            Me.columnudCCMaxVelocity = MyBase.Columns("udCCMaxVelocity")
            Me.columnudCCMaxAltitude = MyBase.Columns("udCCMaxAltitude")
            Me.columnudCCMaxRudder = MyBase.Columns("udCCMaxRudder")
            Me.columnudInitRange = MyBase.Columns("udInitRange")
            Me.columntbInitLatPos = MyBase.Columns("tbInitLatPos")
            Me.columntbInitLonPos = MyBase.Columns("tbInitLonPos")
            Me.columnrbSaveAlways = MyBase.Columns("rbSaveAlways")
            Me.columnrbSaveNever = MyBase.Columns("rbSaveNever")
            Me.columnrbSaveAsk = MyBase.Columns("rbSaveAsk")
            Me.columnchkLogDateTime = MyBase.Columns("chkLogDateTime")
            Me.columnchkLogObjectID = MyBase.Columns("chkLogObjectID")
            Me.columnchkLogPort = MyBase.Columns("chkLogPort")
            Me.columnchkNGW1 = MyBase.Columns("chkNGW1")
            Me.columncmbNGW1Port = MyBase.Columns("cmbNGW1Port")
            Me.columnchkNGT1 = MyBase.Columns("chkNGT1")
            Me.columncmbNGT1Port = MyBase.Columns("cmbNGT1Port")
            Me.columnchkNewVersion = MyBase.Columns("chkNewVersion")
            Me.columnudNoOfDecimalsLatLon = MyBase.Columns("udNoOfDecimalsLatLon")
            Me.columnrbUTCReal = MyBase.Columns("rbUTCReal")
            Me.columnrbUTCTweaked = MyBase.Columns("rbUTCTweaked")
            Me.columnchkAltitudeSim = MyBase.Columns("chkAltitudeSim")
            Me.columnchkAutoStart = MyBase.Columns("chkAutoStart")
            Me.columnchkApplyROTtoVDO = MyBase.Columns("chkApplyROTtoVDO")
            Me.columnrbChannelA = MyBase.Columns("rbChannelA")
            Me.columnrbChannelB = MyBase.Columns("rbChannelB")
            Me.columnrbChannelAlternate = MyBase.Columns("rbChannelAlternate")
            Me.columnchkInclude24B = MyBase.Columns("chkInclude24B")
            Me.columnchkCheckSentenceLength = MyBase.Columns("chkCheckSentenceLength")
            Me.columnchkMulticastPrefix = MyBase.Columns("chkMulticastPrefix")
            Me.columnchk_c = MyBase.Columns("chk_c")
            Me.columnchk_n = MyBase.Columns("chk_n")
            Me.columnchk_s = MyBase.Columns("chk_s")
            Me.columnchk_g = MyBase.Columns("chk_g")
            Me.columnchkSendTagBlock = MyBase.Columns("chkSendTagBlock")
            Me.columnchkIncludeBAM = MyBase.Columns("chkIncludeBAM")
        End Sub
        
    End Class
    
End Class
