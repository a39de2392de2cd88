' The tests reach the module BridgeUtilities and frmMain's Friend members.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("AISTargetsCreator.Tests")>

' The start: the application framework (MyType WindowsForms) opens frmMain as the main form.
Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AISTargetsCreator.My.Forms.frmMain
        End Sub
    End Class
End Namespace
