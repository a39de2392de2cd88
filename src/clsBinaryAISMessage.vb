''' <summary>
''' The AIS message encoder: packs a message's fields into the bit layout of ITU-R M.1371
''' (messages 1, 5, 14, 18, 19, 24A, 24B), six-bit text padded with '@', and returns the payload
''' armoured to the 6-bit NMEA characters, zero fill bits completing the last character. The
''' caller cuts the returned payload into sentences. Values are packed as the callers pass them:
''' positions in 1/10000 minute, SOG and COG in tenths, ROT already coded; nothing is rescaled.
''' </summary>
Public Class clsBinaryAISMessage

    ''' <summary>Position report, messages 1, 2, 3 (168 bits).</summary>
    Public Class aismsg_1
        Public msgid As Byte
        Public repeat As Byte
        Public userid As UInteger
        Public nav_status As Byte
        Public rot As Byte
        Public sog As Short
        Public pos_acc As Byte
        Public longitude As Integer
        Public latitude As Integer
        Public cog As Short
        Public trueheading As Short
        Public utc_sec As Byte
        Public regional As Byte
        Public spare As Byte
        Public raim As Byte
        Public sync_state As Byte
        Public slot_timeout As Byte
        Public sub_message As Integer
    End Class

    ''' <summary>The same message as <see cref="aismsg_1"/>, under the name the Class A vessel uses.</summary>
    Public Class PositionReport
        Inherits aismsg_1
    End Class

    ''' <summary>Static and voyage related data, message 5 (424 bits).</summary>
    Public Class aismsg_5
        Public msgid As Byte
        Public repeat As Byte
        Public userid As UInteger
        Public ais_version_ind As Byte
        Public imo_number As UInteger
        Public call_sign As String
        Public name As String
        Public type_of_ship As Byte
        Public bow As UInteger
        Public stern As UInteger
        Public port As Byte
        Public starboard As Byte
        Public type_of_fixing_device As Byte
        ''' <summary>ETA as its digits in the order month, day, hour, minute, two each; other
        ''' characters are skipped. Missing parts are sent as not available.</summary>
        Public eta As String
        Public draught As Byte
        Public destination As String
        Public dte As Byte
        Public spare1 As Byte
    End Class

    ''' <summary>The same message as <see cref="aismsg_5"/>, under the name the Class A vessel uses.</summary>
    Public Class StaticDataReport
        Inherits aismsg_5
    End Class

    ''' <summary>Safety related broadcast message, message 14 (40 bits + 6 per character).</summary>
    Public Class aismsg_14
        Public msgid As Byte
        Public repeat As Byte
        Public userid As UInteger
        Public spare As Byte
        Public safetytext As String
    End Class

    ''' <summary>Standard Class B position report, message 18 (168 bits).</summary>
    Public Class aismsg_18
        Public msgid As Byte
        Public repeat As Byte
        Public userid As UInteger
        Public spare1 As Byte
        Public sog As Short
        Public pos_acc As Byte
        Public longitude As Integer
        Public latitude As Integer
        Public cog As Short
        Public trueheading As Short
        Public utc_sec As Byte
        Public spare2 As Byte
        Public unitflag As Byte
        Public displayflag As Byte
        Public dscflag As Byte
        Public bandflag As Byte
        Public message22flag As Byte
        Public modeflag As Byte
        Public raim As Byte
        Public commstateflag As Byte
        Public commstate As Integer
    End Class

    ''' <summary>Extended Class B position report, message 19 (312 bits).</summary>
    Public Class aismsg_19
        Public msgid As Byte
        Public repeat As Byte
        Public userid As UInteger
        Public spare1 As Byte
        Public sog As UShort
        Public pos_acc As Byte
        Public longitude As Integer
        Public latitude As Integer
        Public cog As Short
        Public trueheading As Short
        Public utc_sec As Byte
        Public spare2 As Byte
        Public name As String
        Public type_of_ship As Byte
        Public bow As UInteger
        Public stern As UInteger
        Public port As Byte
        Public starboard As Byte
        Public type_of_fixing_device As Byte
        Public raim As Byte
        Public dte As Byte
        Public assignedmode As Byte
        Public spare3 As Byte
    End Class

    ''' <summary>Static data report part A, message 24 (168 bits).</summary>
    Public Class aismsg_24A
        Public msgid As Byte
        Public repeat As Byte
        Public userid As UInteger
        Public partnumber As Byte
        Public name As String
    End Class

    ''' <summary>Static data report part B, message 24 (168 bits).</summary>
    Public Class aismsg_24B
        Public msgid As Byte
        Public repeat As Byte
        Public userid As UInteger
        Public partnumber As Byte
        Public type_of_ship As Byte
        Public vendorid As String
        Public call_sign As String
        Public bow As UShort
        Public stern As UShort
        Public port As Byte
        Public starboard As Byte
        Public spare As Byte
    End Class

    ' The names the callers write; each calls the one encoder of its message.
    Public Function Save_Message_Class_A(ByVal msg As aismsg_1) As String
        Return Encode(msg)
    End Function

    Public Function Save_Message_Class_A(ByVal msg As aismsg_5) As String
        Return Encode(msg)
    End Function

    Public Function PutMessage(ByVal msg As aismsg_1) As String
        Return Encode(msg)
    End Function

    Public Function EncodePayload(ByVal msg As aismsg_5) As String
        Return Encode(msg)
    End Function

    Public Function EncodePayload(ByVal msg As aismsg_18) As String
        Return Encode(msg)
    End Function

    Public Function EncodePayload(ByVal msg As aismsg_19) As String
        Return Encode(msg)
    End Function

    Public Function Build_AIS_Message_ID_14(ByVal msg As aismsg_14) As String
        Return Encode(msg)
    End Function

    Public Function At_sbGetBinaryMessage(ByVal msg As aismsg_24A) As String
        Return Encode(msg)
    End Function

    Public Function At_sbGetBinaryMessage(ByVal msg As aismsg_24B) As String
        Return Encode(msg)
    End Function

    Private Function Encode(ByVal m As aismsg_1) As String
        Dim w As New BitWriter
        w.Put(m.msgid, 6) : w.Put(m.repeat, 2) : w.Put(m.userid, 30)
        w.Put(m.nav_status, 4) : w.Put(m.rot, 8) : w.Put(m.sog, 10) : w.Put(m.pos_acc, 1)
        w.Put(m.longitude, 28) : w.Put(m.latitude, 27) : w.Put(m.cog, 12) : w.Put(m.trueheading, 9)
        w.Put(m.utc_sec, 6) : w.Put(m.regional, 2) : w.Put(m.spare, 3) : w.Put(m.raim, 1)
        w.Put(m.sync_state, 2) : w.Put(m.slot_timeout, 3) : w.Put(m.sub_message, 14)
        Return w.Armour()
    End Function

    Private Function Encode(ByVal m As aismsg_5) As String
        Dim w As New BitWriter
        w.Put(m.msgid, 6) : w.Put(m.repeat, 2) : w.Put(m.userid, 30)
        w.Put(m.ais_version_ind, 2) : w.Put(m.imo_number, 30)
        w.PutText(m.call_sign, 7) : w.PutText(m.name, 20) : w.Put(m.type_of_ship, 8)
        w.Put(m.bow, 9) : w.Put(m.stern, 9) : w.Put(m.port, 6) : w.Put(m.starboard, 6)
        w.Put(m.type_of_fixing_device, 4)
        Dim digits As String = New String(If(m.eta, "").Where(Function(c) c >= "0"c AndAlso c <= "9"c).ToArray())
        w.Put(EtaPart(digits, 0, 0), 4) : w.Put(EtaPart(digits, 1, 0), 5)
        w.Put(EtaPart(digits, 2, 24), 5) : w.Put(EtaPart(digits, 3, 60), 6)
        w.Put(m.draught, 8) : w.PutText(m.destination, 20) : w.Put(m.dte, 1) : w.Put(m.spare1, 1)
        Return w.Armour()
    End Function

    ' Part n (two digits) of the ETA digits, or the not-available value when it is missing.
    Private Shared Function EtaPart(ByVal digits As String, ByVal n As Integer, ByVal notAvailable As Integer) As Integer
        If digits.Length < n * 2 + 2 Then Return notAvailable
        Return CInt(digits.Substring(n * 2, 2))
    End Function

    Private Function Encode(ByVal m As aismsg_14) As String
        Dim w As New BitWriter
        Dim text As String = If(m.safetytext, "")
        w.Put(m.msgid, 6) : w.Put(m.repeat, 2) : w.Put(m.userid, 30) : w.Put(m.spare, 2)
        w.PutText(text, text.Length)
        Return w.Armour()
    End Function

    Private Function Encode(ByVal m As aismsg_18) As String
        Dim w As New BitWriter
        w.Put(m.msgid, 6) : w.Put(m.repeat, 2) : w.Put(m.userid, 30) : w.Put(m.spare1, 8)
        w.Put(m.sog, 10) : w.Put(m.pos_acc, 1) : w.Put(m.longitude, 28) : w.Put(m.latitude, 27)
        w.Put(m.cog, 12) : w.Put(m.trueheading, 9) : w.Put(m.utc_sec, 6) : w.Put(m.spare2, 2)
        w.Put(m.unitflag, 1) : w.Put(m.displayflag, 1) : w.Put(m.dscflag, 1) : w.Put(m.bandflag, 1)
        w.Put(m.message22flag, 1) : w.Put(m.modeflag, 1) : w.Put(m.raim, 1)
        w.Put(m.commstateflag, 1) : w.Put(m.commstate, 19)
        Return w.Armour()
    End Function

    Private Function Encode(ByVal m As aismsg_19) As String
        Dim w As New BitWriter
        w.Put(m.msgid, 6) : w.Put(m.repeat, 2) : w.Put(m.userid, 30) : w.Put(m.spare1, 8)
        w.Put(m.sog, 10) : w.Put(m.pos_acc, 1) : w.Put(m.longitude, 28) : w.Put(m.latitude, 27)
        w.Put(m.cog, 12) : w.Put(m.trueheading, 9) : w.Put(m.utc_sec, 6) : w.Put(m.spare2, 4)
        w.PutText(m.name, 20) : w.Put(m.type_of_ship, 8)
        w.Put(m.bow, 9) : w.Put(m.stern, 9) : w.Put(m.port, 6) : w.Put(m.starboard, 6)
        w.Put(m.type_of_fixing_device, 4) : w.Put(m.raim, 1) : w.Put(m.dte, 1)
        w.Put(m.assignedmode, 1) : w.Put(m.spare3, 4)
        Return w.Armour()
    End Function

    Private Function Encode(ByVal m As aismsg_24A) As String
        Dim w As New BitWriter
        w.Put(m.msgid, 6) : w.Put(m.repeat, 2) : w.Put(m.userid, 30) : w.Put(m.partnumber, 2)
        w.PutText(m.name, 20) : w.Put(0, 8)
        Return w.Armour()
    End Function

    Private Function Encode(ByVal m As aismsg_24B) As String
        Dim w As New BitWriter
        w.Put(m.msgid, 6) : w.Put(m.repeat, 2) : w.Put(m.userid, 30) : w.Put(m.partnumber, 2)
        w.Put(m.type_of_ship, 8) : w.PutText(m.vendorid, 7) : w.PutText(m.call_sign, 7)
        w.Put(m.bow, 9) : w.Put(m.stern, 9) : w.Put(m.port, 6) : w.Put(m.starboard, 6)
        w.Put(m.spare, 6)
        Return w.Armour()
    End Function

    ''' <summary>Collects fields most significant bit first and armours them.</summary>
    Private Class BitWriter
        Private ReadOnly _bits As New System.Text.StringBuilder

        ' The low "width" bits of the value; negative values come out in two's complement.
        Public Sub Put(ByVal value As Long, ByVal width As Integer)
            For i As Integer = width - 1 To 0 Step -1
                _bits.Append(If(((value >> i) And 1L) = 1L, "1"c, "0"c))
            Next
        End Sub

        ' Six-bit ASCII, "chars" characters: longer text is cut, shorter is padded with '@' (0).
        Public Sub PutText(ByVal text As String, ByVal chars As Integer)
            Dim s As String = If(text, "").ToUpperInvariant()
            For i As Integer = 0 To chars - 1
                Put(If(i < s.Length, AscW(s(i)) And 63, 0), 6)
            Next
        End Sub

        ' Zero fill bits up to a whole character, then each 6 bits as 0-39 -> '0'-'W', 40-63 -> '`'-'w'.
        Public Function Armour() As String
            While _bits.Length Mod 6 <> 0
                _bits.Append("0"c)
            End While
            Dim payload As New System.Text.StringBuilder
            For i As Integer = 0 To _bits.Length - 1 Step 6
                Dim v As Integer = Convert.ToInt32(_bits.ToString(i, 6), 2)
                payload.Append(ChrW(If(v < 40, v + 48, v + 56)))
            Next
            Return payload.ToString()
        End Function
    End Class
End Class
