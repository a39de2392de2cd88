Imports System.Net.Sockets
Imports System.Xml.XPath
Imports AISTargetsCreator.AIS_Client
Imports System.Runtime.CompilerServices

Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' NoInlining keeps each accessor as its own call frame. The row is passed as Object, so
    ''' anything other than a dtTargetRow throws InvalidCastException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetImoNumber(e As Object) As Object
        Return DirectCast(e, dsTargets.dtTargetRow).tbIMO_No
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLatitude(e As Object, o As Object)
        ' The value must already be a String; a boxed number or other type throws instead of being
        ' converted.
        DirectCast(e, dsTargets.dtTargetRow).Latitude = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLongitude(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).Longitude = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCourseOverGround(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).tbCOG = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSpeedOverGround(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).tbSOG = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetHeading(e As Object, o As Object)
        DirectCast(e, dsTargets.dtTargetRow).tbHDG = DirectCast(o, String)
    End Sub

    ''' <summary>
    ''' Unset fields default to 0 for the decimals and Nothing for the texts.
    ''' </summary>
    Private Structure DockSnapshot
        Dim FirstValue As Decimal
        Dim SecondValue As Decimal
        Dim FirstText As String
        Dim SecondText As String
    End Structure

End Class
