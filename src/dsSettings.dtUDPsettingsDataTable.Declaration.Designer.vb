Option Strict Off
Option Explicit On

Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtUDPsettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtUDPsettingsRow)
    End Class
    
End Class
