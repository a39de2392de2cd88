' Wraps framework, form and data-row operations behind one-line methods, most of which take Object
' arguments, cast them with DirectCast to the single concrete type they need and make one call or
' property access, so a mismatched argument fails at that cast with InvalidCastException.
' Serial-port and BackgroundWorker wrappers need an order of calls: open the port before writing,
' and enable progress reporting before reporting. Data readers walk from a row to its table, to
' the table's columns, to each column's name and type, and setters fill one field of a target row
' each. Every method is marked NoInlining, so the JIT keeps it as a separate call.
Imports AISTargetsCreator
Imports System.ComponentModel
Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.CompilerServices
Imports System.Text

Namespace Global.AisInstrumentData
    Partial Module BridgeUtilities

        ''' <summary>
        ''' StringBuilder.Append returns the same builder it was called on, so the result can be
        ''' chained into further AppendText calls and finally read with BuilderToString.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function AppendText(target As Object, text As Object) As Object
            Return DirectCast(target, StringBuilder).Append(DirectCast(text, String))
        End Function

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function BuilderToString(target As Object) As Object
            Return DirectCast(target, StringBuilder).ToString()
        End Function

        ''' <summary>
        ''' Index is zero-based and must be below the item count or CheckedListBox throws
        ''' ArgumentOutOfRangeException; changing the state raises the list's ItemCheck event.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetListItemChecked(target As Object, index As Integer, isChecked As Boolean)
            DirectCast(target, System.Windows.Forms.CheckedListBox).SetItemChecked(index, isChecked)
        End Sub

        ''' <summary>
        ''' Randomize with no argument seeds the VB generator from the system timer, so NextRandom
        ''' gives a different sequence on each run; without it the sequence repeats run to run.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SeedRandom()
            Randomize()
        End Sub

        ''' <summary>
        ''' Rnd with no argument returns the next Single in the sequence, at least 0 and below 1.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function NextRandom() As Single
            Return Rnd()
        End Function

        ''' <summary>
        ''' Int rounds down, not toward zero: 2.7 gives 2, but -2.5 gives -3. The Decimal and Double
        ''' variants below behave the same way.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function TruncateSingle(number As Single) As Single
            Return Int(number)
        End Function

        ''' <summary>
        ''' Single holds about seven significant digits, so a Decimal with more digits loses
        ''' precision here; DecimalToDouble keeps about fifteen.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function DecimalToSingle(number As Decimal) As Single
            Return Convert.ToSingle(number)
        End Function

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function TruncateDecimal(number As Decimal) As Decimal
            Return Int(number)
        End Function

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function DecimalToDouble(number As Decimal) As Double
            Return Convert.ToDouble(number)
        End Function

        ''' <summary>
        ''' Math.Cos, Math.Tan and Math.Sin take radians, so degrees must be multiplied by Math.PI /
        ''' 180 first: 60 degrees is about 1.0472 radians, whose cosine is 0.5.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function Cosine(angle As Double) As Double
            Return Math.Cos(angle)
        End Function

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function TruncateDouble(number As Double) As Double
            Return Int(number)
        End Function

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function Tangent(angle As Double) As Double
            Return Math.Tan(angle)
        End Function

        ''' <summary>
        ''' Math.Log is the natural logarithm: 0 gives negative infinity and a negative number gives
        ''' NaN, not an exception.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function NaturalLogarithm(number As Double) As Double
            Return Math.Log(number)
        End Function

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function Sine(angle As Double) As Double
            Return Math.Sin(angle)
        End Function

        ''' <summary>
        ''' RuntimeHelpers.InitializeArray copies a field's static data block into the array, so the
        ''' array must have a primitive element type and be no larger than that block allows.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub InitializeArrayFromData(target As Object, field As RuntimeFieldHandle)
            RuntimeHelpers.InitializeArray(DirectCast(target, Array), field)
        End Sub

        ''' <summary>
        ''' SerialPort.Open throws InvalidOperationException if the port is already open and
        ''' UnauthorizedAccessException if another process holds it; WriteLineToPort and WriteToPort
        ''' throw InvalidOperationException until it succeeds.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub OpenPort(port As Object)
            DirectCast(port, SerialPort).Open()
        End Sub

        ''' <summary>
        ''' WriteLine appends the port's NewLine string after the text, while WriteToPort sends the
        ''' text with no terminator.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub WriteLineToPort(port As Object, text As Object)
            DirectCast(port, SerialPort).WriteLine(DirectCast(text, String))
        End Sub

        ''' <summary>
        ''' Hands the object on unchanged to SetWorker.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub ForwardToInternalHandler(target As Object)
            SetWorker(target)
        End Sub

        ''' <summary>
        ''' Must be set True before ReportWorkerProgress is called, or
        ''' BackgroundWorker.ReportProgress throws InvalidOperationException.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetWorkerReportsProgress(worker As Object, value As Boolean)
            DirectCast(worker, BackgroundWorker).WorkerReportsProgress = value
        End Sub

        ''' <summary>
        ''' The DoWork handler runs on a thread-pool thread, so it must not touch controls directly;
        ''' it passes its progress out through ReportWorkerProgress.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub AddDoWorkHandler(worker As Object, handler As Object)
            AddHandler DirectCast(worker, BackgroundWorker).DoWork, DirectCast(handler, DoWorkEventHandler)
        End Sub

        ''' <summary>
        ''' ProgressChanged is raised through the synchronization context that started the worker,
        ''' which lets its handler update form controls.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub AddProgressChangedHandler(worker As Object, handler As Object)
            AddHandler DirectCast(worker, BackgroundWorker).ProgressChanged, DirectCast(handler, ProgressChangedEventHandler)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub AddRunWorkerCompletedHandler(worker As Object, handler As Object)
            AddHandler DirectCast(worker, BackgroundWorker).RunWorkerCompleted, DirectCast(handler, RunWorkerCompletedEventHandler)
        End Sub

        ''' <summary>
        ''' DoWorkEventArgs derives from CancelEventArgs, so setting Cancel True inside DoWork makes
        ''' the completed event report Cancelled.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetCancelFlag(args As Object, value As Boolean)
            DirectCast(args, CancelEventArgs).Cancel = value
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub WriteToPort(port As Object, text As Object)
            DirectCast(port, SerialPort).Write(DirectCast(text, String))
        End Sub

        ''' <summary>
        ''' The percentage travels unchanged through ProgressChanged and is read back by
        ''' GetProgressPercentage in that handler.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub ReportWorkerProgress(worker As Object, percent As Integer)
            DirectCast(worker, BackgroundWorker).ReportProgress(percent)
        End Sub

        ''' <summary>
        ''' ArrayList.RemoveAt shifts every later item down by one, so a loop removing by index must
        ''' walk backwards or skip reindexed items; an index outside 0 to Count - 1 throws
        ''' ArgumentOutOfRangeException.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub RemoveListItemAt(list As Object, index As Integer)
            DirectCast(list, ArrayList).RemoveAt(index)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function GetProgressPercentage(args As Object) As Integer
            Return DirectCast(args, ProgressChangedEventArgs).ProgressPercentage
        End Function

        ''' <summary>
        ''' Returns the form's field as an untyped Object, with no cast on the result.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function GetStatusSendBuffer(form As Object) As Object
            Return DirectCast(form, AISTargetsCreator.frmMain).statusSendBuffer
        End Function

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function GetStatusBytes(form As Object) As Object
            Return DirectCast(form, AISTargetsCreator.frmMain).statusBytes
        End Function

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function LongToText(number As Long) As Object
            Return CStr(number)
        End Function

        ''' <summary>
        ''' CancelAsync only requests cancellation and throws InvalidOperationException unless the
        ''' worker's WorkerSupportsCancellation is True; DoWork must check CancellationPending and
        ''' then use SetCancelFlag.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub CancelWorker(worker As Object)
            DirectCast(worker, BackgroundWorker).CancelAsync()
        End Sub

        ''' <summary>
        ''' ReadLine returns Nothing at end of stream; the line terminator is not included in the
        ''' result.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function ReadLineFromStream(reader As Object) As Object
            Return DirectCast(reader, StreamReader).ReadLine()
        End Function

        ''' <summary>
        ''' Split without options keeps empty entries: "a,,b" split on comma gives three items, the
        ''' middle one empty.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function SplitText(text As Object, separators As Object) As Object
            Return DirectCast(text, String).Split(DirectCast(separators, Char()))
        End Function

        ''' <summary>
        ''' Start of the chain row to table to columns to enumerator; each enumerated item is a
        ''' DataColumn read by GetColumnDataType and GetColumnName.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function GetRowTable(row As Object) As Object
            Return DirectCast(row, DataRow).Table
        End Function

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function GetTableColumns(table As Object) As Object
            Return DirectCast(table, DataTable).Columns
        End Function

        ''' <summary>
        ''' DataColumnCollection derives from InternalDataCollectionBase, so this accepts a table's
        ''' column collection.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function GetCollectionEnumerator(collection As Object) As Object
            Return DirectCast(collection, InternalDataCollectionBase).GetEnumerator()
        End Function

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function GetColumnDataType(column As Object) As Type
            Return DirectCast(column, DataColumn).DataType
        End Function

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function GetColumnName(column As Object) As Object
            Return DirectCast(column, DataColumn).ColumnName
        End Function

        ''' <summary>
        ''' Each setter below writes one typed column of a target row. Most take a String, while a
        ''' few take Integer or Boolean. chkLinkGPS and chkNoTI take String although they are named
        ''' like flags, so passing a boxed Boolean throws InvalidCastException.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowId(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).ID = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowImoNumber(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbIMO_No = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowMmsi(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbMMSI = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowName(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbName = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowCallSign(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbCallSign = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowType(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).Type = DirectCast(value, String)
        End Sub

        ''' <summary>
        ''' Takes an Integer, not text, unlike most row setters.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowTypeOfShip(row As Object, Value As Integer)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).cmbTypeOfShip = Value
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowShipType(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).ShipType = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowSafetyMessage14(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbMsg14SafetyMessage = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowVendorId(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbVendorId = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowDimensionA(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbDim_A = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowDimensionB(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbDim_B = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowDimensionC(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbDim_C = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowDimensionD(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbDim_D = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowPositionDevice(row As Object, Value As Integer)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).cmbPositionDevice = Value
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowPositionAccuracy(row As Object, Value As Integer)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).cmbPositionAccuracy = Value
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowNavStatus(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).cmbNavStatus = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowDraught(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbDraught = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowDestination(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbDestination = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowRaimFlag(row As Object, Value As Boolean)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).chkRAIM = Value
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowRateOfTurn(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbROT = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function GetCurrentTime() As DateTime
            Return Now
        End Function

        ''' <summary>
        ''' CStr of a Date uses the current culture's short format, drops the time when it is
        ''' midnight and drops the date when it is January 1 of year 1; SetRowEta stores such text
        ''' as a String.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function DateTimeToText(moment As DateTime) As Object
            Return CStr(moment)
        End Function

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowEta(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).dtpETA = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowMsg1Transmit(row As Object, Value As Boolean)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).chkMsg1Xmit = Value
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowMsg5Transmit(row As Object, Value As Boolean)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).chkMsg5Xmit = Value
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowMsg18Transmit(row As Object, Value As Boolean)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).chkMsg18Xmit = Value
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowMsg19Transmit(row As Object, Value As Boolean)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).chkMsg19Xmit = Value
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowMsg24Transmit(row As Object, Value As Boolean)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).chkMsg24Xmit = Value
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowLatitude(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).Latitude = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowLongitude(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).Longitude = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowInterval1(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbInterval1 = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowInterval2(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbInterval2 = DirectCast(value, String)
        End Sub

        ''' <summary>
        ''' VB Replace takes a 1-based start and returns only the part from start on, so
        ''' Replace("a.b.c", ".", ",", 3, -1, Binary) gives "b,c", not "a,b,c". A count of -1
        ''' replaces every match, and CompareMethod.Text ignores case.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function ReplaceText(text As Object, find As Object, replacement As Object, start As Integer, count As Integer, compare As CompareMethod) As Object
            Return Replace(DirectCast(text, String), DirectCast(find, String), DirectCast(replacement, String), start, count, compare)
        End Function

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowCourseOverGround(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbCOG = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowSpeedOverGround(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbSOG = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowHeading(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).tbHDG = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowOwnShipFlag(row As Object, Value As Boolean)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).chkOwnShip = Value
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowSpecialManeuverFlag(row As Object, Value As Boolean)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).chkSpecManInd = Value
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowGpsLinkFlag(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).chkLinkGPS = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowGpsSource(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).cmbGPS = DirectCast(value, String)
        End Sub

        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Sub SetRowNoTiFlag(row As Object, value As Object)
            DirectCast(row, AISTargetsCreator.dsTargets.dtTargetRow).chkNoTI = DirectCast(value, String)
        End Sub

        ''' <summary>
        ''' Peek returns -1 when no character is left, so a read loop can test it before each
        ''' ReadLineFromStream call.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function PeekChar(reader As Object) As Integer
            Return DirectCast(reader, StreamReader).Peek()
        End Function

        ''' <summary>
        ''' Zero-based; an index outside the collection throws.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Friend Function GetTableAt(tables As Object, index As Integer) As Object
            Return DirectCast(tables, DataTableCollection).Item(index)
        End Function

        Public Structure DecimalPair
            Public FirstValue As Decimal
            Public SecondValue As Decimal
        End Structure

        ''' <summary>
        ''' Pairs a port object with its name for use inside this module only.
        ''' </summary>
        Private Structure PortConnection
            Public Port As SerialPort
            Public PortName As String
        End Structure

        ''' <summary>
        ''' Handlers receive the message text together with the color it should be shown in.
        ''' </summary>
        Public Delegate Sub StatusMessageHandler(ByVal strMessage As String, ByVal color As Color)

    End Module
End Namespace
