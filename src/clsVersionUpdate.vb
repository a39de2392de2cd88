Imports Microsoft.Win32
Imports AISTargetsCreator.UpdateChecker

''' <summary>
''' Checks if the latest version is installed and if the user has a valid login (subscription)
''' </summary>
''' <remarks></remarks>
Public Class clsVersionUpdate
    Private m_LicenseNumber As String
    Private m_LicenseKey As String
    Private m_LicenseName As String
    Private m_LicenceIdent As String
    Private m_LicenseCurrentEMail As String
    Private m_UserIsLicenced As Boolean
    Private m_MajorNumber As Integer
    Private m_MinorNumber As Integer
    Private m_DownloadURL As String
    Private m_RetParms As New RetParms

    Public ReadOnly Property DownloadURL() As String
        Get
            Return Me.m_DownloadURL
        End Get
    End Property

    Public ReadOnly Property LicenseKey() As String
        Get
            Return Me.m_LicenseKey
        End Get
    End Property

    Public ReadOnly Property LicenseName() As String
        Get
            Return Me.m_LicenseName
        End Get
    End Property

    Public ReadOnly Property LicenseNumber() As String
        Get
            Return Me.m_LicenseNumber
        End Get
    End Property

    Public ReadOnly Property LatestVersionMajor() As String
        Get
            Return CStr(Me.m_MajorNumber)
        End Get
    End Property

    Public ReadOnly Property LatestVersionMinor() As String
        Get
            Return CStr(Me.m_MinorNumber)
        End Get
    End Property

    Public ReadOnly Property UserIsLicenced() As Boolean
        Get
            Return Me.m_UserIsLicenced
        End Get
    End Property

    Public Enum NewVersionAvailable
        NotAvailable
        Available
        Unknown
    End Enum

    Public Sub New()
        Dim sSplit() As String
        'Read the licence details from the registry
        Try
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\AIStargets") IsNot Nothing Then
                m_UserIsLicenced = True

                'check LicenseName and fill var
                m_LicenseName = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AIStargets", "LicenseName", Nothing))

                'check LicenseNumber and fill var
                m_LicenseNumber = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AIStargets", "LicenseNumber", Nothing))

                'check LicenseKey and fill var
                m_LicenseKey = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AIStargets", "LicenseKey", Nothing))
            End If
        Finally
            My.Computer.Registry.CurrentUser.Close()
        End Try

        'Check for latest version, associated with key
        Try
            Dim Updater As New UpdateChecker.UpdateChecker()
            'Get latest version
            m_RetParms = Updater.GetLatestVersion("AIStargets", LicenseNumber)
            'fill download url
            m_DownloadURL = m_RetParms.DownloadURL
            'Split the version into its parts
            sSplit = Split(m_RetParms.LatestVersion, ".")
            If sSplit.Length > 1 Then
                m_MajorNumber = CInt(sSplit(0))
                m_MinorNumber = CInt(sSplit(1))
            Else
                m_MajorNumber = 0
                m_MinorNumber = 0
            End If

        Catch ex As Exception
            m_RetParms = Nothing
            m_MajorNumber = 0
            m_MinorNumber = 0
        End Try
    End Sub
    ''' <summary>
    ''' Checks against the internet if there is en newer version of the application available
    ''' </summary>
    ''' <returns>
    ''' NotAvailable: There is no newer version available.
    ''' Available: A newer version is available
    ''' Unknown: There is no Internet connection.
    ''' </returns>
    ''' <remarks></remarks>
    Public Function NewerVersionIsAvailable() As NewVersionAvailable
        Dim ThisMajor As Integer
        Dim ThisMinor As Integer

        If m_RetParms Is Nothing Then
            Return NewVersionAvailable.Unknown
        Else
            'Get the installed version
            ThisMajor = My.Application.Info.Version.Major
            ThisMinor = My.Application.Info.Version.Minor

            If CDbl(LatestVersionMajor) > ThisMajor Then
                Return NewVersionAvailable.Available
            End If
            If CDbl(LatestVersionMajor) = ThisMajor AndAlso CDbl(LatestVersionMinor) > ThisMinor Then
                Return NewVersionAvailable.Available
            End If

            'Return No newer version.
            Return NewVersionAvailable.NotAvailable
        End If
    End Function

End Class
