Imports AISTargetsCreator
Imports AisInstrumentData

' The registration dialog (frmSplash), the registration check and the About box (under xvfb).
Public Class RegistrationTests
    ''' <summary>Runs the action; each modal window it opens (a message box, a dialog) is given to onModal.</summary>
    Friend Shared Sub WhileModal(ByVal action As Action, ByVal onModal As Action(Of Form))
        Dim timer As New Timer() With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToArray()
                                       If f.Modal Then onModal(f)
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AWrongKeyIsRefusedAndNothingIsStored()
        My.Computer.Registry.CurrentUser.DeleteSubKeyTree("AISTargetsCreator", False)
        Using splash As New frmSplash()
            splash.Show()
            ' Unregistered, the start's licence step shows the licence panel.
            splash.pnlLicense.Visible = True
            splash.tbLicName.Text = "Some User"
            splash.tbLicNum.Text = "12345678"
            splash.tbLicKey.Text = "0123456789ABCDEF"
            Dim refused As Boolean = False
            WhileModal(Sub() splash.Button1.PerformClick(), Sub(box)
                                                                refused = True
                                                                box.Close()
                                                            End Sub)
            Assert.True(refused)
            Assert.True(splash.Visible)
        End Using
        Assert.Null(My.Computer.Registry.CurrentUser.OpenSubKey("AISTargetsCreator"))
        Assert.False(BridgeUtilities.CheckStartupRegistration())
    End Sub

    <Fact>
    Public Sub OnACleanRegistryTheProgramIsNotLicensedAndTheLicencePanelIsAsked()
        My.Computer.Registry.CurrentUser.DeleteSubKeyTree(ResourceStrings.StringTable.GetString(25630), False)
        My.Computer.Registry.CurrentUser.DeleteSubKeyTree("AISTargetsCreator", False)
        Assert.False(BridgeUtilities.CheckStartupRegistration())
        Using splash As New frmSplash()
            splash.Show()
            Assert.True(splash.showLicForm)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheStoredVersionsMajorAndMinorInPlace()
        Dim key = My.Computer.Registry.CurrentUser.CreateSubKey("Software\AISTargetsCreator")
        key.SetValue("VersionMajor", "3")
        key.SetValue("VersionMinor", "7")
        key.SetValue("VersionBuild", "11")
        key.Close()
        Try
            Using about As New frmAbout()
                about.Show()
                Dim lines = about.lblLicense.Text.Split(New String() {vbCrLf}, StringSplitOptions.None)
                Assert.Equal("Stored settings:3", lines(1))
                Assert.Equal("Minor: 7", lines(2))
                Assert.Equal("Build: 11", lines(3))
            End Using
        Finally
            My.Computer.Registry.CurrentUser.DeleteSubKeyTree("Software\AISTargetsCreator", False)
        End Try
    End Sub
End Class
