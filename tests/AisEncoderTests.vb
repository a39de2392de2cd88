Imports AISTargetsCreator

Public Class AisEncoderTests
    ''' <summary>Reads fields back from an armoured payload.</summary>
    Friend Class Bits
        Private ReadOnly _b As String
        Public ReadOnly Length As Integer
        Public Sub New(payload As String, chars As Integer)
            Assert.Equal(chars, payload.Length)
            For Each c As Char In payload
                Dim v = AscW(c) - 48
                If v > 40 Then v -= 8
                _b &= Convert.ToString(v, 2).PadLeft(6, "0"c)
            Next
            Length = _b.Length
        End Sub
        Public Function U(pos As Integer, len As Integer) As Long
            Return Convert.ToInt64(_b.Substring(pos, len), 2)
        End Function
        Public Function S(pos As Integer, len As Integer) As Long
            Dim v = U(pos, len)
            Return If(_b(pos) = "1"c, v - (1L << len), v)
        End Function
        Public Function T(pos As Integer, chars As Integer) As String
            Dim r = ""
            For i = 0 To chars - 1
                Dim v = CInt(U(pos + 6 * i, 6))
                r &= ChrW(If(v < 32, v + 64, v))
            Next
            Return r
        End Function
    End Class

    <Fact>
    Public Sub Message1PacksEveryFieldAndSignedPositions()
        Dim m As New clsBinaryAISMessage.PositionReport With {.msgid = 1, .repeat = 2, .userid = 244123456UI,
            .nav_status = 5, .rot = 241, .sog = 123, .pos_acc = 1, .longitude = -1234567, .latitude = -7654321,
            .cog = 3599, .trueheading = 511, .utc_sec = 59, .regional = 2, .spare = 0, .raim = 1,
            .sync_state = 3, .slot_timeout = 1, .sub_message = &H1034}
        Dim p = New clsBinaryAISMessage().Save_Message_Class_A(m)
        Assert.Equal(p, New clsBinaryAISMessage().PutMessage(m))
        Dim b As New Bits(p, 28)
        Assert.Equal({1L, 2, 244123456, 5, 241, 123, 1}, {b.U(0, 6), b.U(6, 2), b.U(8, 30), b.U(38, 4), b.U(42, 8), b.U(50, 10), b.U(60, 1)})
        Assert.Equal({-1234567L, -7654321}, {b.S(61, 28), b.S(89, 27)})
        Assert.Equal({3599L, 511, 59, 2, 0, 1, 3, 1, &H1034}, {b.U(116, 12), b.U(128, 9), b.U(137, 6), b.U(143, 2), b.U(145, 3), b.U(148, 1), b.U(149, 2), b.U(151, 3), b.U(154, 14)})
    End Sub

    <Fact>
    Public Sub Message5PadsTextWithAtAndEndsWithTwoFillBits()
        Dim m As New clsBinaryAISMessage.aismsg_5 With {.msgid = 5, .repeat = 1, .userid = 211000001UI,
            .ais_version_ind = 1, .imo_number = 9074729UI, .call_sign = "dabc", .name = "SEA STAR",
            .type_of_ship = 71, .bow = 300, .stern = 21, .port = 11, .starboard = 42, .type_of_fixing_device = 3,
            .eta = "12-31 23:45", .draught = 95, .destination = "HAMBURG", .dte = 1, .spare1 = 0}
        Dim p = New clsBinaryAISMessage().EncodePayload(m)
        Assert.Equal(p, New clsBinaryAISMessage().Save_Message_Class_A(m))
        Dim b As New Bits(p, 71)
        Assert.Equal(426, b.Length)
        Assert.Equal({5L, 1, 211000001, 1, 9074729}, {b.U(0, 6), b.U(6, 2), b.U(8, 30), b.U(38, 2), b.U(40, 30)})
        Assert.Equal("DABC@@@", b.T(70, 7))
        Assert.Equal("SEA STAR@@@@@@@@@@@@", b.T(112, 20))
        Assert.Equal({71L, 300, 21, 11, 42, 3, 12, 31, 23, 45, 95}, {b.U(232, 8), b.U(240, 9), b.U(249, 9), b.U(258, 6), b.U(264, 6), b.U(270, 4), b.U(274, 4), b.U(278, 5), b.U(283, 5), b.U(288, 6), b.U(294, 8)})
        Assert.Equal("HAMBURG@@@@@@@@@@@@@", b.T(302, 20))
        Assert.Equal({1L, 0, 0}, {b.U(422, 1), b.U(423, 1), b.U(424, 2)})
    End Sub

    <Fact>
    Public Sub Message14CarriesTheTextUnpadded()
        Dim m As New clsBinaryAISMessage.aismsg_14 With {.msgid = 14, .repeat = 3, .userid = 970123456UI, .spare = 0, .safetytext = "SART TEST"}
        Dim b As New Bits(New clsBinaryAISMessage().Build_AIS_Message_ID_14(m), 16) ' 40 + 9 * 6 = 94 bits, 2 fill
        Assert.Equal({14L, 3, 970123456, 0}, {b.U(0, 6), b.U(6, 2), b.U(8, 30), b.U(38, 2)})
        Assert.Equal("SART TEST", b.T(40, 9))
    End Sub

    <Fact>
    Public Sub Message18PacksClassBFlagsAndCommState()
        Dim m As New clsBinaryAISMessage.aismsg_18 With {.msgid = 18, .repeat = 1, .userid = 367000002UI, .spare1 = 0,
            .sog = 102, .pos_acc = 1, .longitude = -734560, .latitude = 245000, .cog = 2705, .trueheading = 270,
            .utc_sec = 17, .spare2 = 0, .unitflag = 1, .displayflag = 0, .dscflag = 1, .bandflag = 1,
            .message22flag = 0, .modeflag = 1, .raim = 1, .commstateflag = 1, .commstate = 393222}
        Dim b As New Bits(New clsBinaryAISMessage().EncodePayload(m), 28)
        Assert.Equal({18L, 1, 367000002, 0, 102, 1}, {b.U(0, 6), b.U(6, 2), b.U(8, 30), b.U(38, 8), b.U(46, 10), b.U(56, 1)})
        Assert.Equal({-734560L, 245000}, {b.S(57, 28), b.S(85, 27)})
        Assert.Equal({2705L, 270, 17, 0, 1, 0, 1, 1, 0, 1, 1, 1, 393222}, {b.U(112, 12), b.U(124, 9), b.U(133, 6), b.U(139, 2), b.U(141, 1), b.U(142, 1), b.U(143, 1), b.U(144, 1), b.U(145, 1), b.U(146, 1), b.U(147, 1), b.U(148, 1), b.U(149, 19)})
    End Sub

    <Fact>
    Public Sub Message19PacksPositionNameAndDimensions()
        Dim m As New clsBinaryAISMessage.aismsg_19 With {.msgid = 19, .repeat = 0, .userid = 235000003UI, .spare1 = 0,
            .sog = 56, .pos_acc = 0, .longitude = 150000, .latitude = -300000, .cog = 901, .trueheading = 90,
            .utc_sec = 30, .spare2 = 0, .name = "Blue Bird", .type_of_ship = 37, .bow = 12, .stern = 8,
            .port = 2, .starboard = 3, .type_of_fixing_device = 1, .raim = 1, .dte = 0, .assignedmode = 1, .spare3 = 0}
        Dim b As New Bits(New clsBinaryAISMessage().EncodePayload(m), 52)
        Assert.Equal({19L, 0, 235000003, 56, 0}, {b.U(0, 6), b.U(6, 2), b.U(8, 30), b.U(46, 10), b.U(56, 1)})
        Assert.Equal({150000L, -300000}, {b.S(57, 28), b.S(85, 27)})
        Assert.Equal({901L, 90, 30}, {b.U(112, 12), b.U(124, 9), b.U(133, 6)})
        Assert.Equal("BLUE BIRD@@@@@@@@@@@", b.T(143, 20))
        Assert.Equal({37L, 12, 8, 2, 3, 1, 1, 0, 1, 0}, {b.U(263, 8), b.U(271, 9), b.U(280, 9), b.U(289, 6), b.U(295, 6), b.U(301, 4), b.U(305, 1), b.U(306, 1), b.U(307, 1), b.U(308, 4)})
    End Sub

    <Fact>
    Public Sub Message24PartA()
        Dim a As New clsBinaryAISMessage.aismsg_24A With {.msgid = 24, .repeat = 0, .userid = 338000004UI, .partnumber = 0, .name = "NAUTILUS"}
        Dim ba As New Bits(New clsBinaryAISMessage().At_sbGetBinaryMessage(a), 28)
        Assert.Equal({24L, 0, 338000004, 0}, {ba.U(0, 6), ba.U(6, 2), ba.U(8, 30), ba.U(38, 2)})
        Assert.Equal("NAUTILUS@@@@@@@@@@@@", ba.T(40, 20))
    End Sub

    <Fact>
    Public Sub Message24PartB()
        Dim bm As New clsBinaryAISMessage.aismsg_24B With {.msgid = 24, .repeat = 0, .userid = 338000004UI, .partnumber = 1,
            .type_of_ship = 36, .vendorid = "ACM", .call_sign = "", .bow = 9, .stern = 4, .port = 2, .starboard = 1, .spare = 0}
        Dim bb As New Bits(New clsBinaryAISMessage().At_sbGetBinaryMessage(bm), 28)
        Assert.Equal({24L, 338000004, 1, 36}, {bb.U(0, 6), bb.U(8, 30), bb.U(38, 2), bb.U(40, 8)})
        Assert.Equal("ACM@@@@", bb.T(48, 7))
        Assert.Equal("@@@@@@@", bb.T(90, 7))
        Assert.Equal({9L, 4, 2, 1, 0}, {bb.U(132, 9), bb.U(141, 9), bb.U(150, 6), bb.U(156, 6), bb.U(162, 6)})
    End Sub
End Class
