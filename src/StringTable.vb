' Stand-in for the program's string table. No file of the first commit holds the table, and its
' texts are not known: every id answers with its own number as text (GetString(40484) gives
' "40484"). ResourceStrings.StringTable and Localization.ColumnNames are the same table.
Namespace Global.ResourceStrings
    Public NotInheritable Class StringTable
        Public Shared Function GetString(ByVal id As Integer) As String
            Return id.ToString(Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class
End Namespace

Namespace Global.Localization
    Public NotInheritable Class ColumnNames
        Public Shared Function GetString(ByVal id As Integer) As String
            Return Global.ResourceStrings.StringTable.GetString(id)
        End Function

        Public Shared Function C9sNMtkrno(ByVal id As Integer) As String
            Return Global.ResourceStrings.StringTable.GetString(id)
        End Function
    End Class
End Namespace
