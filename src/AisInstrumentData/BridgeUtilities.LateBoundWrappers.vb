' Wraps strongly typed framework and dataset operations behind Object-typed parameters, so callers
' can pass untyped references and have each one cast back to its concrete type here. It covers
' serial-port event wiring, settings and buffers, ArrayList and Hashtable bookkeeping, DataSet XML
' loading and saving, row IDs from the instrument tables, the general-settings row setters, and
' run-time late binding. The module keeps no fields of its own. All shared state lives in the
' objects passed in, so a caller must pass the exact runtime type that a wrapper's DirectCast
' expects, or the cast throws InvalidCastException. Option Strict Off lets NegateObject and the
' conversions resolve their operators at run time.
Option Strict Off
Option Explicit On

Imports AISTargetsCreator
Imports System.IO
Imports System.IO.Ports
Imports System.Reflection

Namespace Global.AisInstrumentData
Partial Module BridgeUtilities
    ''' <summary>
    ''' Passes straight to Bootstrap.Bootstrap.Initialize with nothing before or after it, so any
    ''' required call order belongs to that method.
    ''' </summary>
    Friend Sub RunStartup()
        Bootstrap.Bootstrap.Initialize()
    End Sub

    Friend Function GetSettingsTables(ByVal settings As Object) As Object
        Return DirectCast(settings, AISTargetsCreator.dsSettings).Tables
    End Function

    Friend Function GetTableByName(ByVal tables As Object, ByVal name As Object) As Object
        ' The String indexer returns Nothing when no table has that name, so a caller should check
        ' the result before reading its rows.
        Return DirectCast(tables, DataTableCollection).Item(DirectCast(name, String))
    End Function

    Friend Function GetInstrumentTables(ByVal instruments As Object) As Object
        Return DirectCast(instruments, AISTargetsCreator.dsInstruments).Tables
    End Function

    Friend Function GetTargetTables(ByVal targets As Object) As Object
        Return DirectCast(targets, AISTargetsCreator.dsTargets).Tables
    End Function

    Friend Function GetSpecialFolderPath(ByVal folder As Environment.SpecialFolder) As Object
        Return Environment.GetFolderPath(folder)
    End Function

    Friend Function AlwaysTrue() As Boolean
        Return True
    End Function

    Friend Function AlwaysFalse() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' RemoveHandler detaches only a delegate equal to one attached earlier, meaning the same
    ''' target and method. Removing a handler that was never added does nothing.
    ''' </summary>
    Friend Sub RemoveErrorReceivedHandler(ByVal port As Object, ByVal handler As Object)
        Dim serialPort As SerialPort = DirectCast(port, SerialPort)
        RemoveHandler serialPort.ErrorReceived, DirectCast(handler, SerialErrorReceivedEventHandler)
    End Sub

    Friend Sub RemoveDataReceivedHandler(ByVal port As Object, ByVal handler As Object)
        Dim serialPort As SerialPort = DirectCast(port, SerialPort)
        RemoveHandler serialPort.DataReceived, DirectCast(handler, SerialDataReceivedEventHandler)
    End Sub

    ''' <summary>
    ''' Adding the same handler twice makes it run twice per event, so pair each add with one
    ''' remove. SerialPort raises these events on a secondary thread, not the UI thread.
    ''' </summary>
    Friend Sub AddErrorReceivedHandler(ByVal port As Object, ByVal handler As Object)
        Dim serialPort As SerialPort = DirectCast(port, SerialPort)
        AddHandler serialPort.ErrorReceived, DirectCast(handler, SerialErrorReceivedEventHandler)
    End Sub

    Friend Sub AddDataReceivedHandler(ByVal port As Object, ByVal handler As Object)
        Dim serialPort As SerialPort = DirectCast(port, SerialPort)
        AddHandler serialPort.DataReceived, DirectCast(handler, SerialDataReceivedEventHandler)
    End Sub

    ''' <summary>
    ''' DoEvents runs queued window messages before it returns, so event handlers, including ones
    ''' that change the lists or tables handled here, can re-enter during the call.
    ''' </summary>
    Friend Sub ProcessPendingEvents()
        Application.DoEvents()
    End Sub

    Friend Sub ClearList(ByVal list As Object)
        DirectCast(list, ArrayList).Clear()
    End Sub

    Friend Sub ClearTable(ByVal table As Object)
        DirectCast(table, Hashtable).Clear()
    End Sub

    Friend Function GetAvailablePortNames() As Object
        Return SerialPort.GetPortNames()
    End Function

    ''' <summary>
    ''' Forwards to SetCurrentPort. GetHelperValue reads back through GetCurrentPort, so the pair
    ''' shares whatever state those two members keep.
    ''' </summary>
    Friend Sub ForwardToHelper(ByVal value As Object)
        SetCurrentPort(value)
    End Sub

    Friend Function GetHelperValue() As Object
        Return GetCurrentPort()
    End Function

    ''' <summary>
    ''' The timeout is in milliseconds, and SerialPort.InfiniteTimeout (-1) disables it. Any other
    ''' negative value throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend Sub SetReadTimeout(ByVal port As Object, ByVal timeout As Integer)
        DirectCast(port, SerialPort).ReadTimeout = timeout
    End Sub

    ''' <summary>
    ''' Returns the zero-based index of the new item. For example, the third item added to an empty
    ''' list returns 2.
    ''' </summary>
    Friend Function AddToList(ByVal list As Object, ByVal item As Object) As Integer
        Return DirectCast(list, ArrayList).Add(item)
    End Function

    Friend Function GetPortName(ByVal port As Object) As Object
        Return DirectCast(port, SerialPort).PortName
    End Function

    ''' <summary>
    ''' Hashtable.Add throws ArgumentException when the key is already present. SetTableValue
    ''' overwrites instead.
    ''' </summary>
    Friend Sub AddToTable(ByVal table As Object, ByVal key As Object, ByVal value As Object)
        DirectCast(table, Hashtable).Add(key, value)
    End Sub

    ''' <summary>
    ''' EventType tells apart framing, overrun, parity and buffer-full conditions, so a handler can
    ''' react to each one separately.
    ''' </summary>
    Friend Function GetErrorEventType(ByVal args As Object) As SerialError
        Return DirectCast(args, SerialErrorReceivedEventArgs).EventType
    End Function

    Friend Function GetTableRows(ByVal table As Object) As Object
        Return DirectCast(table, DataTable).Rows
    End Function

    Friend Sub ClearRows(ByVal rows As Object)
        DirectCast(rows, DataRowCollection).Clear()
    End Sub

    ''' <summary>
    ''' The enumerator starts before the first element, so MoveToNextEntry must return True before
    ''' GetEnumeratorCurrent is read. Changing the list through AddToList or RemoveFromList during
    ''' the walk makes the next MoveNext throw InvalidOperationException.
    ''' </summary>
    Friend Function GetListEnumerator(ByVal list As Object) As Object
        Return DirectCast(list, ArrayList).GetEnumerator()
    End Function

    Friend Function GetEnumeratorCurrent(ByVal enumerator As Object) As Object
        Return DirectCast(enumerator, IEnumerator).Current
    End Function

    Friend Function GetBaudRate(ByVal port As Object) As Integer
        Return DirectCast(port, SerialPort).BaudRate
    End Function

    Friend Function GetDataBits(ByVal port As Object) As Integer
        Return DirectCast(port, SerialPort).DataBits
    End Function

    Friend Function GetParity(ByVal port As Object) As Parity
        Return DirectCast(port, SerialPort).Parity
    End Function

    Friend Function GetStopBits(ByVal port As Object) As StopBits
        Return DirectCast(port, SerialPort).StopBits
    End Function

    ''' <summary>
    ''' Values are matched to columns by position, and the returned DataRow is already attached to
    ''' the collection. For a table with ID and Name columns, {1, "A"} fills ID with 1 and Name with
    ''' "A".
    ''' </summary>
    Friend Function AddRowValues(ByVal rows As Object, ByVal values As Object) As Object
        Return DirectCast(rows, DataRowCollection).Add(DirectCast(values, Object()))
    End Function

    Friend Function MoveToNextEntry(ByVal enumerator As Object) As Boolean
        Return DirectCast(enumerator, IEnumerator).MoveNext()
    End Function

    ''' <summary>
    ''' A Nothing argument passes the cast and then throws NullReferenceException on Dispose.
    ''' </summary>
    Friend Sub DisposeResource(ByVal resource As Object)
        DirectCast(resource, IDisposable).Dispose()
    End Sub

    ''' <summary>
    ''' With a single OK button, the dialog returns DialogResult.OK when the user closes it with
    ''' that button.
    ''' </summary>
    Friend Function ShowMessage(ByVal text As Object) As DialogResult
        Return MessageBox.Show(DirectCast(text, String))
    End Function

    ''' <summary>
    ''' Forwards to StartWorker with no arguments.
    ''' </summary>
    Friend Sub RunSecondaryAction()
        StartWorker()
    End Sub

    Friend Function IsPortOpen(ByVal port As Object) As Boolean
        Return DirectCast(port, SerialPort).IsOpen
    End Function

    Friend Sub SetWriteTimeout(ByVal port As Object, ByVal timeout As Integer)
        DirectCast(port, SerialPort).WriteTimeout = timeout
    End Sub

    ''' <summary>
    ''' Both discard calls need an open port and otherwise throw InvalidOperationException, so check
    ''' IsPortOpen first.
    ''' </summary>
    Friend Sub ClearInputBuffer(ByVal port As Object)
        DirectCast(port, SerialPort).DiscardInBuffer()
    End Sub

    Friend Sub ClearOutputBuffer(ByVal port As Object)
        DirectCast(port, SerialPort).DiscardOutBuffer()
    End Sub

    Friend Sub ClosePort(ByVal port As Object)
        DirectCast(port, SerialPort).Close()
    End Sub

    ''' <summary>
    ''' Fills the Visual Basic Err object from the exception, so Err.Number and Err.Description
    ''' report it until ResetProjectError clears them.
    ''' </summary>
    Friend Sub RecordProjectError(ByVal ex As Object)
        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(DirectCast(ex, Exception))
    End Sub

    Friend Sub ResetProjectError()
        Err.Clear()
    End Sub

    ''' <summary>
    ''' Mid is 1-based: Mid("ABCDEF", 2, 3) gives "BCD". A length past the end returns the rest, so
    ''' start 5 with length 10 gives "EF". A start below 1 throws ArgumentException.
    ''' </summary>
    Friend Function GetSubstring(ByVal text As Object, ByVal start As Integer, ByVal length As Integer) As Object
        Return Mid(DirectCast(text, String), start, length)
    End Function

    ''' <summary>
    ''' The unsigned result comes straight from StringHasher.ComputeStringHash. The cast only checks
    ''' that the argument is a String.
    ''' </summary>
    Friend Function HashString(ByVal text As Object) As UInteger
        Return StringHasher.ComputeStringHash(DirectCast(text, String))
    End Function

    ''' <summary>
    ''' StrComp returns -1, 0 or 1. With textCompare True, case is ignored, so "abc" against "ABC"
    ''' gives 0. Binary mode gives 1 because 'a' (97) sorts after 'A' (65).
    ''' </summary>
    Friend Function CompareStrings(ByVal first As Object, ByVal second As Object, ByVal textCompare As Boolean) As Integer
        Return StrComp(DirectCast(first, String), DirectCast(second, String), If(textCompare, CompareMethod.Text, CompareMethod.Binary))
    End Function

    Friend Function GetListItem(ByVal list As Object, ByVal index As Integer) As Object
        Return DirectCast(list, ArrayList).Item(index)
    End Function

    ''' <summary>
    ''' LateGet finds the member by name at run time. When instance is Nothing, instanceType
    ''' supplies the type for a shared member. Each True entry in copyBack marks an argument whose
    ''' ByRef result is written back into the arguments array.
    ''' </summary>
    Friend Function LateGetMember(ByVal instance As Object, ByVal instanceType As Type, ByVal memberName As Object, ByVal arguments As Object, ByVal argumentNames As Object, ByVal typeArguments As Object, ByVal copyBack As Object) As Object
        Return Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateGet(instance, instanceType, DirectCast(memberName, String), DirectCast(arguments, Object()), DirectCast(argumentNames, String()), DirectCast(typeArguments, Type()), DirectCast(copyBack, Boolean()))
    End Function

    ''' <summary>
    ''' With Option Strict Off, Not is resolved at run time. A Boolean True becomes False, while an
    ''' Integer 5 is negated bitwise to -6.
    ''' </summary>
    Friend Function NegateObject(ByVal value As Object) As Object
        Return Not value
    End Function

    ''' <summary>
    ''' CBool accepts "True" and "False" strings and numbers, and any nonzero number gives True. A
    ''' string such as "abc" throws InvalidCastException.
    ''' </summary>
    Friend Function ConvertToBoolean(ByVal value As Object) As Boolean
        Return CBool(value)
    End Function

    ''' <summary>
    ''' LateSetComplex assigns a property or field by name, taking the value to store from the last
    ''' element of arguments. Any elements before it are used as index arguments.
    ''' </summary>
    Friend Sub LateSetMember(ByVal instance As Object, ByVal instanceType As Type, ByVal memberName As Object, ByVal arguments As Object, ByVal argumentNames As Object, ByVal typeArguments As Object, ByVal optimisticSet As Boolean, ByVal rValueBase As Boolean)
        Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateSetComplex(instance, instanceType, DirectCast(memberName, String), DirectCast(arguments, Object()), DirectCast(argumentNames, String()), DirectCast(typeArguments, Type()), optimisticSet, rValueBase)
    End Sub

    ''' <summary>
    ''' Setting ignoreReturn to True allows a Sub to be called, and the result is then Nothing.
    ''' </summary>
    Friend Function LateInvokeMember(ByVal instance As Object, ByVal instanceType As Type, ByVal memberName As Object, ByVal arguments As Object, ByVal argumentNames As Object, ByVal typeArguments As Object, ByVal copyBack As Object, ByVal ignoreReturn As Boolean) As Object
        Return Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateCall(instance, instanceType, DirectCast(memberName, String), DirectCast(arguments, Object()), DirectCast(argumentNames, String()), DirectCast(typeArguments, Type()), DirectCast(copyBack, Boolean()), ignoreReturn)
    End Function

    ''' <summary>
    ''' The &amp; operator treats Nothing as an empty string, so ConcatStrings(Nothing, "x") gives
    ''' "x".
    ''' </summary>
    Friend Function ConcatStrings(ByVal first As Object, ByVal second As Object) As Object
        Return DirectCast(first, String) & DirectCast(second, String)
    End Function

    Friend Function ShowMessageWithTitle(ByVal text As Object, ByVal caption As Object) As DialogResult
        Return MessageBox.Show(DirectCast(text, String), DirectCast(caption, String))
    End Function

    Friend Function GetExceptionMessage(ByVal ex As Object) As Object
        Return DirectCast(ex, Exception).Message
    End Function

    Friend Function ConcatThreeStrings(ByVal first As Object, ByVal second As Object, ByVal third As Object) As Object
        Return DirectCast(first, String) & DirectCast(second, String) & DirectCast(third, String)
    End Function

    ''' <summary>
    ''' Returns the same reference it receives and clones nothing. A change to a reference-type
    ''' object is visible through both the argument and the result.
    ''' </summary>
    Friend Function GetObjectCopy(ByVal value As Object) As Object
        Return value
    End Function

    ''' <summary>
    ''' A missing key returns Nothing instead of throwing, so Nothing cannot tell a missing key from
    ''' a stored Nothing.
    ''' </summary>
    Friend Function GetTableValue(ByVal table As Object, ByVal key As Object) As Object
        Return DirectCast(table, Hashtable).Item(key)
    End Function

    Friend Function ConvertToString(ByVal value As Object) As Object
        Return CStr(value)
    End Function

    ''' <summary>
    ''' The Item setter adds the key when it is absent and replaces the value when it is present.
    ''' </summary>
    Friend Sub SetTableValue(ByVal table As Object, ByVal key As Object, ByVal value As Object)
        DirectCast(table, Hashtable).Item(key) = value
    End Sub

    Friend Function GetListCount(ByVal list As Object) As Integer
        Return DirectCast(list, ArrayList).Count
    End Function

    ''' <summary>
    ''' Removes only the first item that Equals the argument. Nothing happens if no item matches.
    ''' </summary>
    Friend Sub RemoveFromList(ByVal list As Object, ByVal item As Object)
        DirectCast(list, ArrayList).Remove(item)
    End Sub

    ''' <summary>
    ''' The index is zero-based, and an index outside 0 to Count-1 throws.
    ''' </summary>
    Friend Function GetRowAt(ByVal rows As Object, ByVal index As Integer) As Object
        Return DirectCast(rows, DataRowCollection).Item(index)
    End Function

    ''' <summary>
    ''' The column is looked up by name, and an unknown name throws ArgumentException. The value
    ''' must also convert to the column's data type.
    ''' </summary>
    Friend Sub SetRowValue(ByVal row As Object, ByVal columnName As Object, ByVal value As Object)
        DirectCast(row, DataRow).Item(DirectCast(columnName, String)) = value
    End Sub

    Friend Function GetFullName(ByVal info As Object) As Object
        Return DirectCast(info, FileSystemInfo).FullName
    End Function

    ''' <summary>
    ''' Returns False rather than throwing for Nothing, an invalid path, or a path that names a
    ''' directory.
    ''' </summary>
    Friend Function FileExists(ByVal path As Object) As Boolean
        Return File.Exists(DirectCast(path, String))
    End Function

    Friend Sub RunTertiaryAction()
        LoadTargetRows()
    End Sub

    ''' <summary>
    ''' DataSet.Clear removes the rows from every table but keeps the schema, so ReadDataSetXml can
    ''' refill the same tables.
    ''' </summary>
    Friend Sub ClearDataSet(ByVal dataSet As Object)
        DirectCast(dataSet, DataSet).Clear()
    End Sub

    ''' <summary>
    ''' Returns the XmlReadMode actually used, so a mode of Auto comes back as the specific mode
    ''' that was chosen.
    ''' </summary>
    Friend Function ReadDataSetXml(ByVal dataSet As Object, ByVal fileName As Object, ByVal mode As XmlReadMode) As XmlReadMode
        Return DirectCast(dataSet, DataSet).ReadXml(DirectCast(fileName, String), mode)
    End Function

    ''' <summary>
    ''' File.Delete does not throw when the file itself is absent.
    ''' </summary>
    Friend Sub DeleteFile(ByVal path As Object)
        File.Delete(DirectCast(path, String))
    End Sub

    ''' <summary>
    ''' WriteXml replaces any existing file at fileName.
    ''' </summary>
    Friend Sub WriteDataSetXml(ByVal dataSet As Object, ByVal fileName As Object, ByVal mode As XmlWriteMode)
        DirectCast(dataSet, DataSet).WriteXml(DirectCast(fileName, String), mode)
    End Sub

    Friend Function GetRowEnumerator(ByVal rows As Object) As Object
        Return DirectCast(rows, DataRowCollection).GetEnumerator()
    End Function

    ''' <summary>
    ''' Each ID getter casts to one instrument table's row type. A row from a different table throws
    ''' InvalidCastException. The target row exposes its key as Id rather than ID.
    ''' </summary>
    Friend Function GetGpsRowId(ByVal row As Object) As Object
        Return DirectCast(row, AISTargetsCreator.dsInstruments.GpsRow).ID
    End Function

    ''' <summary>
    ''' DirectCast means a non-String value throws InvalidCastException, and Nothing throws
    ''' NullReferenceException on ToString. ConvertToString converts instead of casting.
    ''' </summary>
    Friend Function ToStringValue(ByVal value As Object) As Object
        Return DirectCast(value, String).ToString()
    End Function

    Friend Function GetHeadingRowId(ByVal row As Object) As Object
        Return DirectCast(row, AISTargetsCreator.dsInstruments.dtHeadingRow).ID
    End Function

    Friend Function GetRadarRowId(ByVal row As Object) As Object
        Return DirectCast(row, AISTargetsCreator.dsInstruments.dtRadarRow).ID
    End Function

    Friend Function GetSounderRowId(ByVal row As Object) As Object
        Return DirectCast(row, AISTargetsCreator.dsInstruments.dtSounderRow).ID
    End Function

    Friend Function GetVelocityRowId(ByVal row As Object) As Object
        Return DirectCast(row, AISTargetsCreator.dsInstruments.dtVelocityRow).ID
    End Function

    Friend Function GetWeatherRowId(ByVal row As Object) As Object
        Return DirectCast(row, AISTargetsCreator.dsInstruments.dtWeatherRow).ID
    End Function

    Friend Function GetTargetRowId(ByVal row As Object) As Object
        Return DirectCast(row, AISTargetsCreator.dsInstruments.dtTargetRow).Id
    End Function

    Friend Function GetOsdRowId(ByVal row As Object) As Object
        Return DirectCast(row, AISTargetsCreator.dsInstruments.dtOSDRow).ID
    End Function

    Friend Function GetCustomRowId(ByVal row As Object) As Object
        Return DirectCast(row, AISTargetsCreator.dsInstruments.dtCustomRow).ID
    End Function

    ''' <summary>
    ''' Creates every missing parent directory, succeeds when the directory already exists, and
    ''' returns a DirectoryInfo whose FullName GetFullName can read.
    ''' </summary>
    Friend Function CreateDirectoryPath(ByVal path As Object) As Object
        Return Directory.CreateDirectory(DirectCast(path, String))
    End Function

    Friend Sub ClearTableRows(ByVal table As Object)
        DirectCast(table, DataTable).Clear()
    End Sub

    ''' <summary>
    ''' NewRow builds a detached row with the table's schema and defaults. It is not in Rows until
    ''' it is added there.
    ''' </summary>
    Friend Function CreateNewRow(ByVal table As Object) As Object
        Return DirectCast(table, DataTable).NewRow()
    End Function

    ''' <summary>
    ''' CStr(True) gives "True" and CStr(False) gives "False", the String form the general-settings
    ''' setters below require.
    ''' </summary>
    Friend Function BoolToString(ByVal value As Boolean) As Object
        Return CStr(value)
    End Function

    ''' <summary>
    ''' Each setter writes one String column of a general-settings row. The value must already be a
    ''' String, so a Boolean needs BoolToString first.
    ''' </summary>
    Friend Sub SetKilometersUnit(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).rbKilometers = DirectCast(value, String)
    End Sub

    Friend Sub SetMagVarEastUnit(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).rbMagVarEast = DirectCast(value, String)
    End Sub

    Friend Sub SetMagVarWestUnit(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).rbMagVarWest = DirectCast(value, String)
    End Sub

    Friend Sub SetNauticalMilesUnit(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).rbNauticalMiles = DirectCast(value, String)
    End Sub

    Friend Sub SetVersion220Option(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).rbVersion220 = DirectCast(value, String)
    End Sub

    Friend Sub SetVersion230Option(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).rbVersion230 = DirectCast(value, String)
    End Sub

    Friend Sub SetDiffAgeText(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).tbDiffAge = DirectCast(value, String)
    End Sub

    Friend Sub SetDiffStationText(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).tbDiffStation = DirectCast(value, String)
    End Sub

    Friend Sub SetMagVarText(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).tbMagVar = DirectCast(value, String)
    End Sub

    Friend Sub SetUtcOffsetText(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).tbUTCoffset = DirectCast(value, String)
    End Sub

    Friend Sub SetLocalDatumCodeValue(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).cmbLocalDatumCode = DirectCast(value, String)
    End Sub

    Friend Sub SetSubdivisionText(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).tbSubdivision = DirectCast(value, String)
    End Sub

    Friend Sub SetRefDatumCodeValue(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).cmbRefDatumCode = DirectCast(value, String)
    End Sub

    Friend Sub SetLatOffsetText(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).tbLatOffset = DirectCast(value, String)
    End Sub

    Friend Sub SetNorthSouthValue(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).cmbNS = DirectCast(value, String)
    End Sub

    Friend Sub SetLonOffsetText(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).tbLonOffset = DirectCast(value, String)
    End Sub

    Friend Sub SetEastWestValue(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).cmbEW = DirectCast(value, String)
    End Sub

    Friend Sub SetAltOffsetText(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).tbAltOffset = DirectCast(value, String)
    End Sub

    Friend Sub SetSaveAlwaysOption(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).rbSaveAlways = DirectCast(value, String)
    End Sub

    Friend Sub SetSaveNeverOption(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).rbSaveNever = DirectCast(value, String)
    End Sub

    Friend Sub SetSaveAskOption(ByVal row As Object, ByVal value As Object)
        DirectCast(row, AISTargetsCreator.dsSettings.dtGeneralSettingsRow).rbSaveAsk = DirectCast(value, String)
    End Sub
End Module
End Namespace
