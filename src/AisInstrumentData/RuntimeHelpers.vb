' Plain run-time helpers that BridgeUtilities calls under the names of the build its files came from
' (BridgeUtilities.LateBoundWrappers.vb RunStartup and HashString). Each does the
' plain thing its name says; none holds a table of that build's tokens or strings.
Namespace Global.AisInstrumentData.Bootstrap
    Public NotInheritable Class Bootstrap
        ''' <summary>Start-up of the run time: with the string-table stand-in there is nothing to set up.</summary>
        Public Shared Sub Initialize()
        End Sub
    End Class
End Namespace

Namespace Global.AisInstrumentData
    Public NotInheritable Class StringHasher
        ''' <summary>The 32-bit FNV-1a hash of the text's UTF-16 code units (0 for Nothing).</summary>
        Public Shared Function ComputeStringHash(ByVal text As String) As UInteger
            Dim hash As ULong = 2166136261UL
            If text Is Nothing Then Return 0UI
            For Each c As Char In text
                hash = ((hash Xor CULng(AscW(c) And &HFFFF)) * 16777619UL) And &HFFFFFFFFUL
            Next
            Return CUInt(hash)
        End Function
    End Class
End Namespace
