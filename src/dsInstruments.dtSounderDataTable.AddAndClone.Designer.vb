Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtSounderDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtSounderRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtSounderRow(ByVal row As dtSounderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtSounderRow(ByVal ID As String, ByVal tbTag As String, ByVal udDepth As String, ByVal optFeet As Boolean, ByVal optMeters As Boolean, ByVal optFathoms As Boolean, ByVal udRandomVar As String, ByVal udOffset As String, ByVal optToWaterline As Boolean, ByVal optToKeel As Boolean, ByVal optNative As Boolean, ByVal optII As Boolean, ByVal optP As Boolean, ByVal strP As String, ByVal chkDBT As Boolean, ByVal chkDPT As Boolean, ByVal chkDBK As Boolean, ByVal chkDBS As Boolean, ByVal tbInterval As String, ByVal cmbSelectedPort As Integer, ByVal chkCheckSum As Boolean, ByVal udMaxRange As String) As dtSounderRow
            Dim rowdtSounderRow As dtSounderRow = CType(Me.NewRow,dtSounderRow)
            Dim columnValuesArray() As Object = New Object() {ID, tbTag, udDepth, optFeet, optMeters, optFathoms, udRandomVar, udOffset, optToWaterline, optToKeel, optNative, optII, optP, strP, chkDBT, chkDPT, chkDBK, chkDBS, tbInterval, cmbSelectedPort, chkCheckSum, udMaxRange}
            rowdtSounderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtSounderRow)
            Return rowdtSounderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSounderDataTable = CType(MyBase.Clone,dtSounderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSounderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columntbTag = MyBase.Columns("tbTag")
            Me.columnudDepth = MyBase.Columns("udDepth")
            Me.columnoptFeet = MyBase.Columns("optFeet")
            Me.columnoptMeters = MyBase.Columns("optMeters")
            Me.columnoptFathoms = MyBase.Columns("optFathoms")
            Me.columnudRandomVar = MyBase.Columns("udRandomVar")
            Me.columnudOffset = MyBase.Columns("udOffset")
            Me.columnoptToWaterline = MyBase.Columns("optToWaterline")
            Me.columnoptToKeel = MyBase.Columns("optToKeel")
            Me.columnoptNative = MyBase.Columns("optNative")
            Me.columnoptII = MyBase.Columns("optII")
            Me.columnoptP = MyBase.Columns("optP")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columnchkDBT = MyBase.Columns("chkDBT")
            Me.columnchkDPT = MyBase.Columns("chkDPT")
            Me.columnchkDBK = MyBase.Columns("chkDBK")
            Me.columnchkDBS = MyBase.Columns("chkDBS")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
            Me.columnudMaxRange = MyBase.Columns("udMaxRange")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntbTag = New Global.System.Data.DataColumn("tbTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbTag)
            Me.columnudDepth = New Global.System.Data.DataColumn("udDepth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudDepth)
            Me.columnoptFeet = New Global.System.Data.DataColumn("optFeet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFeet)
            Me.columnoptMeters = New Global.System.Data.DataColumn("optMeters", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptMeters)
            Me.columnoptFathoms = New Global.System.Data.DataColumn("optFathoms", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFathoms)
            Me.columnudRandomVar = New Global.System.Data.DataColumn("udRandomVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudRandomVar)
            Me.columnudOffset = New Global.System.Data.DataColumn("udOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudOffset)
            Me.columnoptToWaterline = New Global.System.Data.DataColumn("optToWaterline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptToWaterline)
            Me.columnoptToKeel = New Global.System.Data.DataColumn("optToKeel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptToKeel)
            Me.columnoptNative = New Global.System.Data.DataColumn("optNative", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptNative)
            Me.columnoptII = New Global.System.Data.DataColumn("optII", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptII)
            Me.columnoptP = New Global.System.Data.DataColumn("optP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptP)
            Me.columnstrP = New Global.System.Data.DataColumn("strP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrP)
            Me.columnchkDBT = New Global.System.Data.DataColumn("chkDBT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDBT)
            Me.columnchkDPT = New Global.System.Data.DataColumn("chkDPT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDPT)
            Me.columnchkDBK = New Global.System.Data.DataColumn("chkDBK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDBK)
            Me.columnchkDBS = New Global.System.Data.DataColumn("chkDBS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDBS)
            Me.columntbInterval = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columncmbSelectedPort = New Global.System.Data.DataColumn("cmbSelectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSelectedPort)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
            Me.columnudMaxRange = New Global.System.Data.DataColumn("udMaxRange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudMaxRange)
            Me.columnoptP.DefaultValue = CType(False, Object)
            Me.columnstrP.DefaultValue = CType("", Object)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdtSounderRow() As dtSounderRow
            Return CType(Me.NewRow,dtSounderRow)
        End Function
        
    End Class
    
End Class
