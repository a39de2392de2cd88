' Stand-in for the maker's update and licence web service (stubs/UpdateService). Start:
'   mono UpdateService.exe [port (default 8765)] [data file (default versions.xml beside the exe)]
' It listens on http://127.0.0.1:<port>/ until Enter is pressed (or the process is stopped).

Public Module Program
    Public Const DefaultPort As Integer = 8765

    Public Function Main(args As String()) As Integer
        Dim port = If(args.Length > 0, CInt(args(0)), DefaultPort)
        Dim dataFile = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "versions.xml"))
        Using server As New UpdateServer(port, dataFile)
            server.Start()
            Console.WriteLine("Update service stand-in on http://127.0.0.1:{0}/ reading {1}", port, dataFile)
            If Console.IsInputRedirected Then
                Threading.Thread.Sleep(Threading.Timeout.Infinite)
            Else
                Console.ReadLine()
            End If
        End Using
        Return 0
    End Function
End Module
