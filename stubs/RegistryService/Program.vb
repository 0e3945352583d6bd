' Stand-in for the licence (registration) web service that 009's wizard calls through
' RegistryClient.RegistryService.Service (SOAP 1.1, namespace http://tempuri.org/WebService1/Service1).
' It answers on 127.0.0.1 and always refuses: AllowRunProgram answers NotAllow, SaveProgram and
' ClearRegistryInfo answer false. It never registers a program.
' Usage: mono RegistryService.exe <port>   (the wizard's address is RegistryClient's My.Settings
' RGC_RegistryService_Service, http://127.0.0.1:14331/RegistryService/Service.asmx)
Module Program

    Private Const ServiceNamespace As String = "http://tempuri.org/WebService1/Service1"

    Sub Main(ByVal args() As String)
        Dim port As String = If(args.Length > 0, args(0), "14331")
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("ready")
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
            End Try
        Loop
    End Sub

    ''' <summary>Reads the SOAP call's operation from its body and writes the refusal.</summary>
    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim request As New XmlDocument
        request.Load(context.Request.InputStream)
        Dim body As XmlNode = request.GetElementsByTagName("Body", "http://schemas.xmlsoap.org/soap/envelope/")(0)
        Dim operation As String = body.FirstChild.LocalName
        Dim result As String
        Select Case operation
            Case "AllowRunProgram" : result = "NotAllow"
            Case "SaveProgram", "ClearRegistryInfo" : result = "false"
            Case Else
                context.Response.StatusCode = 500
                context.Response.Close()
                Return
        End Select
        Dim xml As String = "<?xml version=""1.0"" encoding=""utf-8""?>" & _
            "<soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" & _
            "<soap:Body><" & operation & "Response xmlns=""" & ServiceNamespace & """>" & _
            "<" & operation & "Result" & If(result = "false", " xsi:type=""xsd:boolean""", "") & ">" & result & "</" & operation & "Result>" & _
            "</" & operation & "Response></soap:Body></soap:Envelope>"
        Dim bytes() As Byte = Encoding.UTF8.GetBytes(xml)
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

End Module
