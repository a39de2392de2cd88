Imports System.Drawing.Printing
Imports System.IO.Ports
Imports BitStream

<Global.System.Serializable(),  _
 Global.System.Xml.Serialization.XmlRoot("dsInstruments"),  _
 Global.System.ComponentModel.DesignerCategory("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.Design.HelpKeyword("vs.data.DataSet")>  _
Partial Public Class dsInstruments
    Inherits System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedTableSchema")>  _
    Partial Public Class dtHeadingDataTable
        Inherits System.Data.TypedTableBase(Of dtHeadingRow)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtHeadingRowChanged As dtHeadingRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtHeadingRowDeleting As dtHeadingRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtHeadingRowDeleted As dtHeadingRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtHeadingRow(ByVal row As dtHeadingRow)
            ' The row must come from this table's NewRow and must not already be in a table, or
            ' Rows.Add throws.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtHeadingRow( _
                    ByVal ID As String,  _
                    ByVal tbTag As String,  _
                    ByVal udHeading As String,  _
                    ByVal udMagDev As String,  _
                    ByVal udMagVar As String,  _
                    ByVal optEastVar As Boolean,  _
                    ByVal optWestVar As Boolean,  _
                    ByVal optEastDev As Boolean,  _
                    ByVal optWestDev As Boolean,  _
                    ByVal chkCopyFromSU As Boolean,  _
                    ByVal optII As Boolean,  _
                    ByVal optNative As Boolean,  _
                    ByVal optP As Boolean,  _
                    ByVal strP As String,  _
                    ByVal chkHDG As Boolean,  _
                    ByVal chkHDT As Boolean,  _
                    ByVal chkHDM As Boolean,  _
                    ByVal tbInterval As String,  _
                    ByVal cmbSelectedPort As Integer,  _
                    ByVal chkCheckSum As Boolean,  _
                    ByVal chkDynamic As Boolean,  _
                    ByVal chkROT As Boolean,  _
                    ByVal udHeadingM As String,  _
                    ByVal udROT As String) As dtHeadingRow
            Dim rowdtHeadingRow As dtHeadingRow = CType(Me.NewRow,dtHeadingRow)
            ' The values are assigned by column position, not by name, so this order must match
            ' the table's column order; changing the schema means reordering this array too.
            Dim columnValuesArray() As Object = New Object() {ID, tbTag, udHeading, udMagDev, udMagVar, optEastVar, optWestVar, optEastDev, optWestDev, chkCopyFromSU, optII, optNative, optP, strP, chkHDG, chkHDT, chkHDM, tbInterval, cmbSelectedPort, chkCheckSum, chkDynamic, chkROT, udHeadingM, udROT}
            ' Each value is converted to its column's type here, so a value that can't be
            ' converted throws before the row is added.
            rowdtHeadingRow.ItemArray = columnValuesArray
            ' The new row is only attached to the table here; until then it is detached and not in
            ' Rows.
            Me.Rows.Add(rowdtHeadingRow)
            Return rowdtHeadingRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As dtHeadingDataTable = CType(MyBase.Clone,dtHeadingDataTable)
            ' The base clone copies the schema, but the typed column fields are still unset;
            ' InitVars binds them to the clone's own columns, or the typed accessors would get
            ' Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' DataTable.Clone creates the copy through this method, so it must return this typed
            ' table for the cast in Clone to succeed.
            Return New dtHeadingDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, and a missing name yields Nothing rather than an
            ' error, so this must run after the columns exist.
            Me.columntbID = MyBase.Columns("tbID")
            Me.columntbTab = MyBase.Columns("tbTab")
            Me.columnudHeading = MyBase.Columns("udHeading")
            Me.columnudHeadingM = MyBase.Columns("udHeadingM")
            Me.columnudMagDev = MyBase.Columns("udMagDev")
            Me.columnudMagVar = MyBase.Columns("udMagVar")
            Me.columnudROT = MyBase.Columns("udROT")
            Me.columnoptEastVar = MyBase.Columns("optEastVar")
            Me.columnoptWestVar = MyBase.Columns("optWestVar")
            Me.columnoptEastDev = MyBase.Columns("optEastDev")
            Me.columnoptWestDev = MyBase.Columns("optWestDev")
            Me.columnchkCopyFromSU = MyBase.Columns("chkCopyFromSU")
            Me.columnoptII = MyBase.Columns("optII")
            Me.columnoptNative = MyBase.Columns("optNative")
            Me.columnoptP = MyBase.Columns("optP")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columnchkHDG = MyBase.Columns("chkHDG")
            Me.columnchkHDT = MyBase.Columns("chkHDT")
            Me.columnchkHDM = MyBase.Columns("chkHDM")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
            Me.columnchkDynamic = MyBase.Columns("chkDynamic")
            Me.columnchkROT = MyBase.Columns("chkROT")
        End Sub
        
    End Class
    
End Class
