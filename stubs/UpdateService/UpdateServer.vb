' Stand-in for the maker's update and licence web service (stubs/UpdateService): answers the SOAP 1.1
' call GetLatestVersion(Product, Licensenumber) of the program's proxy (src/UpdateChecker/Reference.vb)
' with a RetParms built from the data file (latest version and download URL of the product asked for).
' It is a licence server too, and as a stand-in it always answers that the licence is not valid.

Public Class UpdateServer
    Implements IDisposable

    Public Const ServiceNamespace As String = "http://updates.example/"
    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly Svc As XNamespace = ServiceNamespace

    Private ReadOnly m_Listener As New HttpListener()
    Private ReadOnly m_DataFile As String

    Public Sub New(port As Integer, dataFile As String)
        m_DataFile = dataFile
        m_Listener.Prefixes.Add(String.Format("http://127.0.0.1:{0}/", port))
    End Sub

    Public Sub Start()
        m_Listener.Start()
        Dim t As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Sub Serve()
        While m_Listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = m_Listener.GetContext()
            Catch ex As Exception
                Exit While ' stopped
            End Try
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex)
            Finally
                context.Response.Close()
            End Try
        End While
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim status = 200
        Dim body As XElement
        Try
            Dim request As XDocument
            Using reader As New StreamReader(context.Request.InputStream, Text.Encoding.UTF8)
                request = XDocument.Load(reader)
            End Using
            Dim call1 = request.Root.Element(Soap + "Body").Elements().First()
            If call1.Name <> Svc + "GetLatestVersion" Then Throw New ArgumentException("Unknown operation " & call1.Name.ToString())
            body = GetLatestVersion(CStr(call1.Element(Svc + "Product")), CStr(call1.Element(Svc + "Licensenumber")))
        Catch ex As Exception
            status = 500
            body = New XElement(Soap + "Fault",
                                New XElement("faultcode", "soap:Client"),
                                New XElement("faultstring", ex.Message))
        End Try
        Dim envelope As New XDocument(New XDeclaration("1.0", "utf-8", Nothing),
            New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName),
                         New XElement(Soap + "Body", body)))
        Dim bytes = Text.Encoding.UTF8.GetBytes(envelope.Declaration.ToString() & envelope.ToString(SaveOptions.DisableFormatting))
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub

    ''' <summary>Looks the product up in the data file; the licence number is never accepted.</summary>
    Private Function GetLatestVersion(product As String, licenseNumber As String) As XElement
        Dim entry = XDocument.Load(m_DataFile).Root.Elements("product").
            FirstOrDefault(Function(p) CStr(p.Attribute("name")) = product)
        If entry Is Nothing Then Throw New ArgumentException("Unknown product " & product)
        Console.WriteLine("GetLatestVersion({0}, {1}): {2}", product, licenseNumber, CStr(entry.Attribute("latestVersion")))
        Return New XElement(Svc + "GetLatestVersionResponse",
                   New XElement(Svc + "GetLatestVersionResult",
                       New XElement(Svc + "ValidLicense", "False"),
                       New XElement(Svc + "LatestVersion", CStr(entry.Attribute("latestVersion"))),
                       New XElement(Svc + "DownloadURL", CStr(entry.Attribute("downloadURL")))))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Listener.Close()
    End Sub
End Class
