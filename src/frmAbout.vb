' Shows the About dialog. On load it writes the assembly version into one label, then checks the
' current user's registry key for stored settings and writes their version values, or a "none
' stored" note, into a second label. The settings folder path is then added to a third label. The
' close button closes the form, and the link label opens its own text through the shell.
Imports System.Text

Public Class frmAbout
    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lVersionInfo As New StringBuilder
        lVersionInfo.Append("Version: ")
        lVersionInfo.Append(vbCrLf)
        lVersionInfo.Append(String.Format("{0}.{1}.{2}.{3}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision))
        lVersionInfo.Append(vbCrLf)
        lVersionInfo.Append("AIS Targets Creator")
        lVersionInfo.Append(vbCrLf)
        lVersionInfo.Append("All rights reserved.")

        lblVersion.Text = lVersionInfo.ToString

        Try
            Dim lKeyExists As Boolean = False
            Try
                ' The key only counts as present when OpenSubKey returns a handle; a missing key
                ' returns Nothing.
                If Not (My.Computer.Registry.CurrentUser.OpenSubKey("Software\AISTargetsCreator") Is Nothing) Then
                    lKeyExists = True
                End If
            Finally
                My.Computer.Registry.CurrentUser.Close()
            End Try

            ' Reuses the builder after its text has been copied to lblVersion; setting Length to
            ' zero clears it.
            lVersionInfo.Length = 0
            lVersionInfo.Append("Settings version: ")
            lVersionInfo.Append(vbCrLf)
            lVersionInfo.Append("Stored settings:")
            If lKeyExists Then
                ' A missing value returns the Nothing default, and CStr keeps it Nothing, so
                ' Append adds no text and that field shows blank.
                Dim majV As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AISTargetsCreator", "VersionMajor", Nothing))
                Dim minV As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AISTargetsCreator", "VersionMinor", Nothing))
                Dim buildV As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AISTargetsCreator", "VersionBuild", Nothing))

                lVersionInfo.Append(majV)
                lVersionInfo.Append(vbCrLf)
                lVersionInfo.Append("Minor: ")
                lVersionInfo.Append(minV)
                lVersionInfo.Append(vbCrLf)
                lVersionInfo.Append("Build: ")
                lVersionInfo.Append(buildV)
                lVersionInfo.Append(vbCrLf)
            Else
                lVersionInfo.Append("No settings stored")
                lVersionInfo.Append(vbCrLf)
            End If
            ' Any exception before this point is swallowed, leaving lblLicense with its designer
            ' text.
            lblLicense.Text = lVersionInfo.ToString
        Catch ex As Exception

        End Try

        ' Puts the caret at the start with nothing selected.
        tbLicenseText.Select(0, 0)

        ' Appends to the label's existing text, so the designer text acts as a prefix.
        lblSettingsLocation.Text = lblSettingsLocation.Text & AisInstrumentData.BridgeUtilities.AppDataDirectory.FullName.ToString & "\AISTargetsCreator"
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The label text is passed to the shell as is, so it must be a URL or path the system can
        ' open.
        System.Diagnostics.Process.Start(LinkLabel1.Text)
    End Sub
End Class
