' Imports a semicolon-separated list of targets into TargetsTable, then saves the whole data set
' as XML. LoadTargetRows reads the file line by line and builds one new typed row per line. It
' zero-fills the row's Boolean and Integer columns, copies the first three fields into it and maps
' the fourth field to a ship-type number and text. It then applies a fixed set of defaults through
' the SetRow helpers. The data set is written and its row count shown only after the reader is
' closed and the whole file has been read.
Imports AISTargetsCreator
Imports System.IO
Imports ResourceStrings

Namespace Global.AisInstrumentData
    Partial Module BridgeUtilities
        Public Sub LoadTargetRows()
            Dim drtarget As AISTargetsCreator.dsTargets.dtTargetRow
            Dim MyStreamReader As StreamReader
            Dim ii As Integer
            Dim fields() As String
            Dim column As DataColumn
            Dim shipTypeCode As String

            ' The file path comes from the string table. The reader is opened before Try, so if
            ' opening fails the exception leaves the method before anything is read or written.
            MyStreamReader = New StreamReader(StringTable.GetString(28792))
            Try
            ii = 0
            ' Peek returns -1 only at end of stream, so every remaining line is parsed, blank ones
            ' included. A blank line splits into a single empty field and then fails at fields(1).
            Do While MyStreamReader.Peek <> -1
                ' Each line needs at least four fields for the indexes below. With fewer, an
                ' IndexOutOfRangeException is raised, Finally still closes the reader, and nothing
                ' is saved. Example: "a;b;c" gives three fields and fails at fields(3).
                fields = MyStreamReader.ReadLine.Split(";"c)
                ' NewRow creates a detached row with the table's schema. It joins the table only
                ' through Rows.Add at the end of the loop.
                drtarget = CType(TargetsTable.NewRow, AISTargetsCreator.dsTargets.dtTargetRow)

                ' Boolean columns start False and Integer columns start 0, so they hold a value
                ' even where no setter below touches them. Columns of any other type keep whatever
                ' NewRow gave them.
                For Each column In drtarget.Table.Columns
                    If column.DataType Is GetType(Boolean) Then
                        drtarget(column.ColumnName) = False
                    ElseIf column.DataType Is GetType(Integer) Then
                        drtarget(column.ColumnName) = 0
                    End If
                Next

                ' The first field feeds three setters: id, IMO number and MMSI.
                SetRowId(drtarget, fields(0))
                SetRowImoNumber(drtarget, fields(0))
                SetRowMmsi(drtarget, fields(0))
                SetRowName(drtarget, fields(1))
                SetRowCallSign(drtarget, fields(2))
                ' This default type value is replaced again for two of the codes below.
                SetRowType(drtarget, StringTable.GetString(5092))

                shipTypeCode = fields(3)
                ' Select Case compares by string equality and runs only the first matching Case.
                ' Many keys share a result; for example, six different keys all yield 26 with
                ' entry 29664, and five yield 27 with entry 29806.
                Select Case shipTypeCode
                    Case StringTable.GetString(28818)
                        SetRowTypeOfShip(drtarget, 26)
                        SetRowShipType(drtarget, StringTable.GetString(29664))
                    Case StringTable.GetString(28850)
                        SetRowTypeOfShip(drtarget, 27)
                        SetRowShipType(drtarget, StringTable.GetString(29806))
                    Case StringTable.GetString(28864)
                        SetRowTypeOfShip(drtarget, 25)
                        SetRowShipType(drtarget, StringTable.GetString(29820))
                    Case StringTable.GetString(28880)
                        SetRowTypeOfShip(drtarget, 13)
                        SetRowShipType(drtarget, StringTable.GetString(29844))
                    Case StringTable.GetString(28904)
                        SetRowTypeOfShip(drtarget, 26)
                        SetRowShipType(drtarget, StringTable.GetString(29664))
                    Case StringTable.GetString(28946)
                        SetRowTypeOfShip(drtarget, 25)
                        SetRowShipType(drtarget, StringTable.GetString(29820))
                    Case StringTable.GetString(28978)
                        SetRowTypeOfShip(drtarget, 17)
                        SetRowShipType(drtarget, StringTable.GetString(29854))
                    Case StringTable.GetString(28998)
                        SetRowTypeOfShip(drtarget, 26)
                        SetRowShipType(drtarget, StringTable.GetString(29664))
                    Case StringTable.GetString(29034)
                        SetRowTypeOfShip(drtarget, 6)
                        SetRowShipType(drtarget, StringTable.GetString(29880))
                    Case StringTable.GetString(29052)
                        SetRowTypeOfShip(drtarget, 24)
                        SetRowShipType(drtarget, StringTable.GetString(29940))
                    Case StringTable.GetString(29078)
                        SetRowTypeOfShip(drtarget, 7)
                        SetRowShipType(drtarget, StringTable.GetString(29972))
                    Case StringTable.GetString(29104)
                        SetRowTypeOfShip(drtarget, 3)
                        SetRowShipType(drtarget, StringTable.GetString(30048))
                    Case StringTable.GetString(29132)
                        SetRowTypeOfShip(drtarget, 25)
                        SetRowShipType(drtarget, StringTable.GetString(29820))
                    Case StringTable.GetString(29172)
                        SetRowTypeOfShip(drtarget, 27)
                        SetRowShipType(drtarget, StringTable.GetString(29806))
                    Case StringTable.GetString(29206)
                        SetRowTypeOfShip(drtarget, 27)
                        SetRowShipType(drtarget, StringTable.GetString(29806))
                    Case StringTable.GetString(29230)
                        SetRowTypeOfShip(drtarget, 25)
                        SetRowShipType(drtarget, StringTable.GetString(29820))
                    Case StringTable.GetString(29268)
                        SetRowTypeOfShip(drtarget, 26)
                        SetRowShipType(drtarget, StringTable.GetString(29664))
                    Case StringTable.GetString(29292)
                        SetRowTypeOfShip(drtarget, 26)
                        SetRowShipType(drtarget, StringTable.GetString(29664))
                    Case StringTable.GetString(29316)
                        SetRowTypeOfShip(drtarget, 27)
                        SetRowShipType(drtarget, StringTable.GetString(29806))
                    Case StringTable.GetString(29364)
                        SetRowTypeOfShip(drtarget, 24)
                        SetRowShipType(drtarget, StringTable.GetString(29940))
                    Case StringTable.GetString(29396)
                        SetRowTypeOfShip(drtarget, 24)
                        SetRowShipType(drtarget, StringTable.GetString(29940))
                    Case StringTable.GetString(29440)
                        SetRowTypeOfShip(drtarget, 24)
                        SetRowShipType(drtarget, StringTable.GetString(29940))
                    Case StringTable.GetString(29474)
                        SetRowTypeOfShip(drtarget, 19)
                        SetRowShipType(drtarget, StringTable.GetString(30086))
                    Case StringTable.GetString(29504)
                        SetRowTypeOfShip(drtarget, 14)
                        SetRowShipType(drtarget, StringTable.GetString(30138))
                    Case StringTable.GetString(29528)
                        SetRowTypeOfShip(drtarget, 25)
                        SetRowShipType(drtarget, StringTable.GetString(29820))
                    Case StringTable.GetString(29582)
                        SetRowTypeOfShip(drtarget, 15)
                        SetRowShipType(drtarget, StringTable.GetString(30166))
                        ' This code also overrides the type set before the Select.
                        SetRowType(drtarget, StringTable.GetString(18078))
                    Case StringTable.GetString(29624)
                        SetRowTypeOfShip(drtarget, 25)
                        SetRowShipType(drtarget, StringTable.GetString(29820))
                    Case StringTable.GetString(29638)
                        SetRowTypeOfShip(drtarget, 11)
                        SetRowShipType(drtarget, StringTable.GetString(30176))
                    ' Here the key and the ship-type text come from the same table entry, so the
                    ' matched string itself is passed on.
                    Case StringTable.GetString(29664)
                        SetRowTypeOfShip(drtarget, 26)
                        SetRowShipType(drtarget, StringTable.GetString(29664))
                    Case StringTable.GetString(29680)
                        SetRowTypeOfShip(drtarget, 27)
                        SetRowShipType(drtarget, StringTable.GetString(29806))
                    Case StringTable.GetString(29710)
                        SetRowTypeOfShip(drtarget, 4)
                        SetRowShipType(drtarget, StringTable.GetString(30212))
                    Case StringTable.GetString(29720)
                        SetRowTypeOfShip(drtarget, 25)
                        SetRowShipType(drtarget, StringTable.GetString(29820))
                    Case StringTable.GetString(29754)
                        SetRowTypeOfShip(drtarget, 25)
                        SetRowShipType(drtarget, StringTable.GetString(29820))
                    Case StringTable.GetString(29792)
                        ' Only this case reads a fifth field, so lines with this code need at
                        ' least five fields. A non-empty fifth field selects 9, an empty one
                        ' selects 10. For example, a line ending in a trailing semicolon gives an
                        ' empty fifth field and therefore 10.
                        If fields(4) <> "" Then
                            SetRowTypeOfShip(drtarget, 9)
                            SetRowShipType(drtarget, StringTable.GetString(30284))
                        Else
                            SetRowTypeOfShip(drtarget, 10)
                            SetRowShipType(drtarget, StringTable.GetString(30246))
                        End If
                        ' This branch also overrides the type and passes empty strings to the
                        ' safety-message and vendor setters.
                        SetRowType(drtarget, StringTable.GetString(10718))
                        SetRowSafetyMessage14(drtarget, "")
                        SetRowVendorId(drtarget, "")
                    Case Else
                        ' Any code that matches no key falls back to 0 and entry 30320.
                        SetRowTypeOfShip(drtarget, 0)
                        SetRowShipType(drtarget, StringTable.GetString(30320))
                End Select

                ' Everything from here down is applied the same way to every line, whatever its
                ' code.
                SetRowDimensionA(drtarget, CStr(0))
                SetRowDimensionB(drtarget, CStr(0))
                SetRowDimensionC(drtarget, CStr(0))
                SetRowDimensionD(drtarget, CStr(0))
                SetRowPositionDevice(drtarget, 1)
                SetRowPositionAccuracy(drtarget, 0)
                SetRowNavStatus(drtarget, CStr(15))
                SetRowDraught(drtarget, CStr(0))
                SetRowDestination(drtarget, StringTable.GetString(4860))
                SetRowRaimFlag(drtarget, False)
                SetRowRateOfTurn(drtarget, CStr(0))
                SetRowEta(drtarget, CStr(Now))
                SetRowMsg1Transmit(drtarget, True)
                SetRowMsg5Transmit(drtarget, True)
                SetRowMsg18Transmit(drtarget, True)
                SetRowMsg19Transmit(drtarget, True)
                SetRowMsg24Transmit(drtarget, True)
                ' This group calls several setters again with different arguments: Eta,
                ' PositionDevice, NavStatus, Draught, RateOfTurn, RaimFlag and the Msg1 and Msg5
                ' flags. For a setter that simply assigns, the later argument is the one left, so
                ' reordering the two groups changes the result.
                SetRowLatitude(drtarget, StringTable.GetString(8184))
                SetRowLongitude(drtarget, StringTable.GetString(8184))
                SetRowEta(drtarget, StringTable.GetString(8184))
                SetRowRaimFlag(drtarget, False)
                SetRowPositionDevice(drtarget, 0)
                SetRowPositionAccuracy(drtarget, 0)
                SetRowInterval1(drtarget, CStr(10))
                SetRowInterval2(drtarget, CStr(1))
                SetRowDraught(drtarget, StringTable.GetString(8216))
                ' CDbl parses using the current culture. Replace swaps one table string for
                ' another in the source text before parsing, and CStr formats the number back in
                ' the current culture. Course and speed therefore receive identical values.
                SetRowCourseOverGround(drtarget, CStr(CDbl(Replace(StringTable.GetString(20412), StringTable.GetString(8240), StringTable.GetString(8774)))))
                SetRowSpeedOverGround(drtarget, CStr(CDbl(Replace(StringTable.GetString(20412), StringTable.GetString(8240), StringTable.GetString(8774)))))
                SetRowHeading(drtarget, StringTable.GetString(8190))
                SetRowRateOfTurn(drtarget, StringTable.GetString(8184))
                SetRowNavStatus(drtarget, CStr(1))
                SetRowOwnShipFlag(drtarget, False)
                SetRowSpecialManeuverFlag(drtarget, False)
                SetRowMsg1Transmit(drtarget, True)
                SetRowMsg5Transmit(drtarget, True)
                SetRowGpsLinkFlag(drtarget, CStr(False))
                SetRowGpsSource(drtarget, "")
                SetRowNoTiFlag(drtarget, CStr(False))

                ' A line whose first field equals this entry is parsed but never added, so its
                ' detached row is simply dropped.
                If fields(0) <> StringTable.GetString(30338) Then
                    TargetsTable.Rows.Add(drtarget)
                End If
                ' ii counts every line read, skipped ones included.
                ii += 1
            Loop
            Finally
                ' Finally closes the reader whether the loop ends normally or through an
                ' exception.
                MyStreamReader.Close()
            End Try

            ' Writing happens only after a complete read. WriteSchema embeds the schema so the
            ' file can be loaded back with its column types. The file name is appended directly to
            ' the directory's FullName.
            TargetsDataSet.WriteXml(AppDataDirectory.FullName & StringTable.GetString(27388), XmlWriteMode.WriteSchema)
            ' The count covers every row in the data set's first table, so rows that were present
            ' before this call are counted too.
            MsgBox(CStr(TargetsDataSet.Tables(0).Rows.Count) & StringTable.GetString(30348))
        End Sub
    End Module
End Namespace
