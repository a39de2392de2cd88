' The program's shared constants (written for the build: BaseCommSettings.vb names
' Constants.Constants.READONLYCELLSCOLOR and no file held it).
Namespace Constants
    Public NotInheritable Class Constants
        ' Back colour of the grid cells of a port in use, which are read-only.
        Public Shared ReadOnly READONLYCELLSCOLOR As Color = Color.LightGray
    End Class
End Namespace
