Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTargetRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtTargetRowDeleting As dtTargetRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtTargetRowDeleted As dtTargetRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtTargetRow(ByVal row As dtTargetRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtTargetRow( _
                    ByVal ID As String,  _
                    ByVal Type As String,  _
                    ByVal tbMMSI As String,  _
                    ByVal tbName As String,  _
                    ByVal tbCallSign As String,  _
                    ByVal tbIMO_No As String,  _
                    ByVal cmbTypeOfShip As Integer,  _
                    ByVal cmbTypeOfCargo As Integer,  _
                    ByVal cmbPositionDevice As Integer,  _
                    ByVal cmbPositionAccuracy As Integer,  _
                    ByVal chkRAIM As Boolean,  _
                    ByVal tbDim_A As String,  _
                    ByVal tbDim_B As String,  _
                    ByVal tbDim_C As String,  _
                    ByVal tbDim_D As String,  _
                    ByVal tbDestination As String,  _
                    ByVal dtpETA As String,  _
                    ByVal tbDraught As String,  _
                    ByVal chkClassB_Unit As Boolean,  _
                    ByVal chkClassB_Display As Boolean,  _
                    ByVal chkClassB_DSC As Boolean,  _
                    ByVal chkClassB_Band As Boolean,  _
                    ByVal chkClassB_Msg22 As Boolean,  _
                    ByVal chkAssignedMode As Boolean,  _
                    ByVal chkDTE As Boolean,  _
                    ByVal CommStateSelFlag As Boolean,  _
                    ByVal CommState As String,  _
                    ByVal AIS_VersionIndicator As String,  _
                    ByVal Altitude_Sensor As String,  _
                    ByVal SAR_Flags As String,  _
                    ByVal Out_of_Position As String,  _
                    ByVal Virtual_Transmission As String,  _
                    ByVal Latitude As String,  _
                    ByVal Longitude As String,  _
                    ByVal tbSOG As String,  _
                    ByVal tbCOG As String,  _
                    ByVal tbHDG As String,  _
                    ByVal tbROT As String,  _
                    ByVal tbAltitude As String,  _
                    ByVal cmbNavStatus As String,  _
                    ByVal chkSpecManInd As String,  _
                    ByVal chkOwnShip As String,  _
                    ByVal cmbSelectedPort As String,  _
                    ByVal tbInterval1 As String,  _
                    ByVal tbInterval2 As String,  _
                    ByVal tbIntervalMessage18 As String,  _
                    ByVal tbIntervalMessage19 As String,  _
                    ByVal tbIntervalMessage24 As String,  _
                    ByVal tbIntervalMessage14 As String,  _
                    ByVal tbMsg14SafetyMessage As String,  _
                    ByVal tbVendorId As String,  _
                    ByVal chkMsg1Xmit As Boolean,  _
                    ByVal chkMsg2Xmit As Boolean,  _
                    ByVal chkMsg3Xmit As Boolean,  _
                    ByVal chkMsg4Xmit As Boolean,  _
                    ByVal chkMsg5Xmit As Boolean,  _
                    ByVal chkMsg6Xmit As Boolean,  _
                    ByVal chkMsg7Xmit As Boolean,  _
                    ByVal chkMsg8Xmit As Boolean,  _
                    ByVal chkMsg9Xmit As Boolean,  _
                    ByVal chkMsg10Xmit As Boolean,  _
                    ByVal chkMsg11Xmit As Boolean,  _
                    ByVal chkMsg12Xmit As Boolean,  _
                    ByVal chkMsg13Xmit As Boolean,  _
                    ByVal chkMsg14Xmit As Boolean,  _
                    ByVal chkMsg15Xmit As Boolean,  _
                    ByVal chkMsg16Xmit As Boolean,  _
                    ByVal chkMsg17Xmit As Boolean,  _
                    ByVal chkMsg18Xmit As Boolean,  _
                    ByVal chkMsg19Xmit As Boolean,  _
                    ByVal chkMsg20Xmit As Boolean,  _
                    ByVal chkMsg21Xmit As Boolean,  _
                    ByVal chkMsg22Xmit As Boolean,  _
                    ByVal chkMsg23Xmit As Boolean,  _
                    ByVal chkMsg24Xmit As Boolean,  _
                    ByVal chkMsg25Xmit As Boolean,  _
                    ByVal chkMsg26Xmit As Boolean,  _
                    ByVal chkOffPositionInd As Boolean,  _
                    ByVal AtoNStatus As Byte,  _
                    ByVal chkVirtualAtonFlag As Boolean,  _
                    ByVal chkLinkGPS As String,  _
                    ByVal cmbGPS As String,  _
                    ByVal chkNoTI As String) As dtTargetRow
            Dim rowdtTargetRow As dtTargetRow = CType(Me.NewRow,dtTargetRow)
            Dim columnValuesArray() As Object = New Object() {ID, Type, tbMMSI, tbName, tbCallSign, tbIMO_No, cmbTypeOfShip, cmbTypeOfCargo, cmbPositionDevice, cmbPositionAccuracy, chkRAIM, tbDim_A, tbDim_B, tbDim_C, tbDim_D, tbDestination, dtpETA, tbDraught, chkClassB_Unit, chkClassB_Display, chkClassB_DSC, chkClassB_Band, chkClassB_Msg22, chkAssignedMode, chkDTE, CommStateSelFlag, CommState, AIS_VersionIndicator, Altitude_Sensor, SAR_Flags, Out_of_Position, Virtual_Transmission, Latitude, Longitude, tbSOG, tbCOG, tbHDG, tbROT, tbAltitude, cmbNavStatus, chkSpecManInd, chkOwnShip, cmbSelectedPort, tbInterval1, tbInterval2, tbIntervalMessage18, tbIntervalMessage19, tbIntervalMessage24, tbIntervalMessage14, tbMsg14SafetyMessage, tbVendorId, chkMsg1Xmit, chkMsg2Xmit, chkMsg3Xmit, chkMsg4Xmit, chkMsg5Xmit, chkMsg6Xmit, chkMsg7Xmit, chkMsg8Xmit, chkMsg9Xmit, chkMsg10Xmit, chkMsg11Xmit, chkMsg12Xmit, chkMsg13Xmit, chkMsg14Xmit, chkMsg15Xmit, chkMsg16Xmit, chkMsg17Xmit, chkMsg18Xmit, chkMsg19Xmit, chkMsg20Xmit, chkMsg21Xmit, chkMsg22Xmit, chkMsg23Xmit, chkMsg24Xmit, chkMsg25Xmit, chkMsg26Xmit, chkOffPositionInd, AtoNStatus, chkVirtualAtonFlag, chkLinkGPS, cmbGPS, chkNoTI}
            rowdtTargetRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtTargetRow)
            Return rowdtTargetRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtTargetDataTable = CType(MyBase.Clone,dtTargetDataTable)
            cln.InitializeColumns2
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtTargetDataTable()
        End Function
        
    End Class
    
End Class
