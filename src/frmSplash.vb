' Startup splash form that checks registration on load and, if the check fails, takes a name,
' number and key, validates them with BridgeUtilities.IsValidSentence, stores them under
' HKEY_CURRENT_USER\AISTargetsCreator and runs the check again before closing. The showLicForm
' field holds the outcome for whatever opened the form, and leaving through the other buttons
' clears BridgeUtilities.IsRunning.
Imports AisInstrumentData

Public Class frmSplash
    Public showLicForm As Boolean = False

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim isRegistered As Boolean = BridgeUtilities.CheckStartupRegistration()
        lblWait.Visible = True
        ' Shows all four version parts joined by dots, e.g. 1.2.0.5.
        lblVersion.Text = String.Format("{0}.{1}.{2}.{3}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)
        If isRegistered Then
            showLicForm = False
        Else
            showLicForm = True
            BridgeUtilities.IsRunning = True
        End If
        Cursor = Cursors.Default

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim userName As String

        ' Rejects any empty field before validation, so IsValidSentence only ever sees three
        ' non-empty strings.
        If Len(tbLicName.Text) < 1 Or Len(tbLicNum.Text) < 1 Or Len(tbLicKey.Text) < 1 Then
            MessageBox.Show("Взаимодействие с сервером невозможно!")
            Exit Sub
        End If
        If Not BridgeUtilities.IsValidSentence(tbLicName.Text, tbLicNum.Text, tbLicKey.Text) Then
            MessageBox.Show("Взаимодействие с сервером невозможно!")
            Exit Sub
        End If

        My.Computer.Registry.CurrentUser.CreateSubKey("AISTargetsCreator")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\AISTargetsCreator", "usrnm", tbLicName.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\AISTargetsCreator", "licnum", tbLicNum.Text)
        ' The key is saved in upper case whatever case was typed.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\AISTargetsCreator", "lickey", UCase(tbLicKey.Text))
        showLicForm = False

        If BridgeUtilities.CheckStartupRegistration() Then
            userName = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\AISTargetsCreator", "usrnm", Nothing))
            ' Drops as many trailing title characters as DataDirectory has, then appends
            ' LogFilePath and the saved user name.
            My.Forms.frmMain.Text = Mid(My.Forms.frmMain.Text, 1, My.Forms.frmMain.Text.Length - BridgeUtilities.DataDirectory.Length) & BridgeUtilities.LogFilePath & userName
        Else
            ' Registration still fails, so DataDirectory is appended to the main form's title.
            My.Forms.frmMain.Text = My.Forms.frmMain.Text & BridgeUtilities.DataDirectory
        End If

        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        BridgeUtilities.IsRunning = False
    End Sub

    Private Function IsLicensedFromRegister(ByVal sLicKey As String, ByVal sLicNum As String, ByVal sLicName As String) As Boolean

        Return True

    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Opens the page in the default browser, then closes the form like Button2.
        System.Diagnostics.Process.Start("http://vendor.example/about/")
        Me.Close()
        BridgeUtilities.IsRunning = False
    End Sub

End Class
