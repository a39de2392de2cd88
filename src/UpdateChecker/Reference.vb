' Queries a remote SOAP web service for the latest version of a product, given a license number,
' and returns a RetParms record holding the license validity, the version and a download URL, all
' as strings. UpdateChecker reads its endpoint from application settings and offers a blocking
' call and an asynchronous call; the asynchronous one finishes by raising
' GetLatestVersionCompleted with a GetLatestVersionCompletedEventArgs. The Url and
' UseDefaultCredentials properties share one flag, so that moving from a local endpoint to a
' remote one drops credentials only if they were switched on automatically.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace UpdateChecker
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="UpdateCheckerSoap", [Namespace]:="http://updates.example/")>  _
    Public Class UpdateChecker
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first asynchronous call and reused by every later one.
        ''' </summary>
        Private GetLatestVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the constructor's automatic choice of default credentials stands; any
        ''' assignment through UseDefaultCredentials sets it to true.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.AISTargetsCreator_UpdateChecker_UpdateChecker
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are cleared only when all three hold: the old URL is local, the
                ' caller never set them, and the new URL is not local. Moving from localhost:8080
                ' to a remote host turns them off, but it keeps them if the caller set them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Assigning even false marks the value as explicit, so later Url changes leave it
                ' alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event GetLatestVersionCompleted As GetLatestVersionCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://updates.example/GetLatestVersion", RequestNamespace:="http://updates.example/", ResponseNamespace:="http://updates.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLatestVersion(ByVal Product As String, ByVal Licensenumber As String) As RetParms
            ' Arguments go in the order the service expects; the response element is deserialized
            ' into the first slot of the result array.
            Dim results() As Object = Me.Invoke("GetLatestVersion", New Object() {Product, Licensenumber})
            Return CType(results(0),RetParms)
        End Function
        
        Public Overloads Sub GetLatestVersionAsync(ByVal Product As String, ByVal Licensenumber As String)
            Me.GetLatestVersionAsync(Product, Licensenumber, Nothing)
        End Sub
        
        Public Overloads Sub GetLatestVersionAsync(ByVal Product As String, ByVal Licensenumber As String, ByVal userState As Object)
            If (Me.GetLatestVersionOperationCompleted Is Nothing) Then
                Me.GetLatestVersionOperationCompleted = AddressOf Me.OnGetLatestVersionOperationCompleted
            End If
            ' userState is passed back in the completion event and is the key that CancelAsync
            ' uses to find this call.
            Me.InvokeAsync("GetLatestVersion", New Object() {Product, Licensenumber}, Me.GetLatestVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLatestVersionOperationCompleted(ByVal arg As Object)
            ' The base class passes an InvokeCompletedEventArgs, whose results, error, cancel flag
            ' and state are copied into the typed event arguments.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLatestVersionCompleted(Me, New GetLatestVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End Sub
        
        ''' <summary>
        ''' Cancels the pending call that was started with the same userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing URL is never treated as local.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw, and the constructor or
            ' Url setter then fails.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' The response record; the serializer fills these strings exactly as the service sends them,
    ''' without parsing them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://updates.example/")>  _
    Public Class RetParms
        
        Private validLicenseField As String
        
        Private latestVersionField As String
        
        Private downloadURLField As String
        
        Public Property ValidLicense() As String
            Get
                Return Me.validLicenseField
            End Get
            Set
                Me.validLicenseField = value
            End Set
        End Property
        
        Public Property LatestVersion() As String
            Get
                Return Me.latestVersionField
            End Get
            Set
                Me.latestVersionField = value
            End Set
        End Property
        
        Public Property DownloadURL() As String
            Get
                Return Me.downloadURLField
            End Get
            Set
                Me.downloadURLField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetLatestVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetLatestVersionCompletedEventArgs)
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Class GetLatestVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw results array from the completed call; the first slot holds the response.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RetParms
            Get
                ' Throws if the call failed or was cancelled, so Result yields a value only after
                ' a successful call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RetParms)
            End Get
        End Property
    End Class
End Namespace
