' Adds rows to the typed heading table and copies its schema. A row can be added ready-made, or
' built from twenty-four typed values that are placed into the columns by position. Clone and
' CreateInstance let the base DataTable produce a new instance of this same table type. InitVars
' then rebinds the table's typed column fields by looking each column up by name, so after a clone
' those fields refer to the new table's own columns.
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports BitStream

Partial Public Class dsInstruments
    Inherits System.Data.DataSet
    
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
            ' DataRowCollection.Add rejects a Nothing row, and it throws if the row already
            ' belongs to this table or to another one.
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
            ' NewRow gives a detached row that has this table's schema and column defaults. The
            ' cast expects that row to be of the typed row class.
            Dim rowdtHeadingRow As dtHeadingRow = CType(Me.NewRow,dtHeadingRow)
            ' ItemArray fills columns by ordinal, so this array must follow the table's column
            ' order, not the parameter names. For example, udHeadingM and udROT go into the 23rd
            ' and 24th columns.
            Dim columnValuesArray() As Object = New Object() {ID, tbTag, udHeading, udMagDev, udMagVar, optEastVar, optWestVar, optEastDev, optWestDev, chkCopyFromSU, optII, optNative, optP, strP, chkHDG, chkHDT, chkHDM, tbInterval, cmbSelectedPort, chkCheckSum, chkDynamic, chkROT, udHeadingM, udROT}
            ' Each value is converted to its column's DataType, and a value that cannot be
            ' converted throws. An array longer than the column count also throws.
            rowdtHeadingRow.ItemArray = columnValuesArray
            ' The row is attached only after all its values are set, so constraint checks see the
            ' complete row. If Add throws, the row stays detached and nothing is returned.
            Me.Rows.Add(rowdtHeadingRow)
            Return rowdtHeadingRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies the schema but no rows, and it obtains the new object through
            ' CreateInstance. That is why this cast to the typed table succeeds.
            Dim cln As dtHeadingDataTable = CType(MyBase.Clone,dtHeadingDataTable)
            ' The clone's typed column fields must be re-resolved against its own copied columns.
            ' Otherwise, accessors that go through those fields would not address the clone's
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Returning the typed table here, rather than a plain DataTable, is what lets Clone
            ' and other base-class copying produce dtHeadingDataTable instances.
            Return New dtHeadingDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Every column is found by the name that the string table returns for its index. If no
            ' column has that name, the indexer yields Nothing and the field is left unset without
            ' any error being raised.
            Me.columnID = MyBase.Columns(ResourceStrings.StringTable.GetString(43084))
            Me.columntbTag = MyBase.Columns(ResourceStrings.StringTable.GetString(44810))
            Me.columnudHeading = MyBase.Columns(ResourceStrings.StringTable.GetString(45572))
            Me.columnudHeadingM = MyBase.Columns(ResourceStrings.StringTable.GetString(45828))
            Me.columnudMagDev = MyBase.Columns(ResourceStrings.StringTable.GetString(45594))
            Me.columnudMagVar = MyBase.Columns(ResourceStrings.StringTable.GetString(15788))
            Me.columnudROT = MyBase.Columns(ResourceStrings.StringTable.GetString(40872))
            Me.columnoptEastVar = MyBase.Columns(ResourceStrings.StringTable.GetString(45614))
            Me.columnoptWestVar = MyBase.Columns(ResourceStrings.StringTable.GetString(45638))
            Me.columnoptEastDev = MyBase.Columns(ResourceStrings.StringTable.GetString(45662))
            Me.columnoptWestDev = MyBase.Columns(ResourceStrings.StringTable.GetString(45686))
            Me.columnchkCopyFromSU = MyBase.Columns(ResourceStrings.StringTable.GetString(45710))
            Me.columnoptII = MyBase.Columns(ResourceStrings.StringTable.GetString(45130))
            Me.columnoptNative = MyBase.Columns(ResourceStrings.StringTable.GetString(45422))
            Me.columnoptP = MyBase.Columns(ResourceStrings.StringTable.GetString(45144))
            Me.columnstrP = MyBase.Columns(ResourceStrings.StringTable.GetString(45156))
            Me.columnchkHDG = MyBase.Columns(ResourceStrings.StringTable.GetString(45740))
            Me.columnchkHDT = MyBase.Columns(ResourceStrings.StringTable.GetString(45756))
            Me.columnchkHDM = MyBase.Columns(ResourceStrings.StringTable.GetString(45772))
            Me.columntbInterval = MyBase.Columns(ResourceStrings.StringTable.GetString(18558))
            Me.columncmbSelectedPort = MyBase.Columns(ResourceStrings.StringTable.GetString(21924))
            Me.columnchkCheckSum = MyBase.Columns(ResourceStrings.StringTable.GetString(43194))
            Me.columnchkDynamic = MyBase.Columns(ResourceStrings.StringTable.GetString(45788))
            ' Each field gets its own lookup, so the order of these lines does not matter.
            ' However, every column that the typed accessors use needs a line here.
            Me.columnchkROT = MyBase.Columns(ResourceStrings.StringTable.GetString(45812))
        End Sub
        
    End Class
    
End Class
