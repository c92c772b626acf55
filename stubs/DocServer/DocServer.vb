' Stand-in for the document server behind srv.asmx, which can't be had here. It answers each SOAP 1.1
' operation with an echo of the parameters it received, refuses a wrong SOAPAction, an empty
' AuthenticationTicket and an UploadFileChunk whose ChunkHEXCRC is not the CRC-32 of its FileChunk,
' and keeps no state. Start: DocServer [port]   (default 8080; serves http://127.0.0.1:port/irdotnet/srv.asmx)
Public Class StandIn
    Private Const Tempuri As String = "http://tempuri.org/"
    Private Const SoapEnvelope As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly listener As New HttpListener()

    Public Sub New(ByVal port As Integer)
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public Shared Sub Main(ByVal args() As String)
        Dim server As New StandIn(If(args.Length > 0, CInt(args(0)), 8080))
        server.Start()
        Console.WriteLine("Stand-in document server at " & server.listener.Prefixes(0) & "irdotnet/srv.asmx")
        System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
    End Sub

    Public Sub Start()
        listener.Start()
        Dim loopThread As New System.Threading.Thread(AddressOf Listen)
        loopThread.IsBackground = True
        loopThread.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Listen()
        Do While listener.IsListening
            Try
                Dim context As HttpListenerContext = listener.GetContext()
                System.Threading.ThreadPool.QueueUserWorkItem(AddressOf Answer, context)
            Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is InvalidOperationException
                Exit Do
            End Try
        Loop
    End Sub

    Private Sub Answer(ByVal state As Object)
        Dim context As HttpListenerContext = CType(state, HttpListenerContext)
        Using response As HttpListenerResponse = context.Response
            If context.Request.HttpMethod <> "POST" OrElse context.Request.Url.AbsolutePath <> "/irdotnet/srv.asmx" Then
                response.StatusCode = 404
                Return
            End If
            Dim request As New XmlDocument()
            Dim body As String
            Try
                request.Load(context.Request.InputStream)
                Dim action As String = If(context.Request.Headers("SOAPAction"), "").Trim(""""c)
                body = Reply(request, action)
            Catch ex As Exception
                response.StatusCode = 500
                body = Fault(ex.Message)
            End Try
            response.ContentType = "text/xml; charset=utf-8"
            Dim bytes() As Byte = System.Text.Encoding.UTF8.GetBytes(body)
            response.OutputStream.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

    ' The answer to one call; an exception's message is the reason for a fault.
    Private Shared Function Reply(ByVal request As XmlDocument, ByVal action As String) As String
        Dim names As New XmlNamespaceManager(request.NameTable)
        names.AddNamespace("soap", SoapEnvelope)
        names.AddNamespace("t", Tempuri)
        Dim operation As XmlElement = CType(request.SelectSingleNode("/soap:Envelope/soap:Body/t:*[1]", names), XmlElement)
        If operation Is Nothing Then Throw New ArgumentException("The SOAP body holds no operation in " & Tempuri & ".")
        Dim op As String = operation.LocalName
        If action <> Tempuri & op Then Throw New ArgumentException("SOAPAction '" & action & "' does not name the operation " & op & ".")
        Dim ticket As XmlNode = operation.SelectSingleNode("t:AuthenticationTicket", names)
        If ticket IsNot Nothing AndAlso ticket.InnerText = "" Then Throw New ArgumentException(op & ": the AuthenticationTicket is empty.")
        If op = "UploadFileChunk" Then
            Dim chunk() As Byte = Convert.FromBase64String(operation.SelectSingleNode("t:FileChunk", names).InnerText)
            Dim sent As String = operation.SelectSingleNode("t:ChunkHEXCRC", names).InnerText
            Dim received As UInteger
            If Not UInteger.TryParse(sent, Globalization.NumberStyles.AllowHexSpecifier, Nothing, received) OrElse received <> Crc32(chunk) Then
                Throw New ArgumentException("UploadFileChunk: ChunkHEXCRC '" & sent & "' is not the CRC-32 " & Crc32(chunk).ToString("X8") & " of the FileChunk that arrived.")
            End If
        End If

        Dim answer As New XmlDocument()
        Dim echo As XmlElement = answer.CreateElement(op)
        For Each parameter As XmlNode In operation.ChildNodes
            If parameter.NodeType = XmlNodeType.Element Then echo.AppendChild(answer.ImportNode(parameter, True))
        Next
        Dim text As New System.IO.StringWriter()
        Using writer As XmlWriter = XmlWriter.Create(text, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            writer.WriteStartElement("soap", "Envelope", SoapEnvelope)
            writer.WriteStartElement("Body", SoapEnvelope)
            writer.WriteStartElement(op & "Response", Tempuri)
            If op <> "MaintenanceBeat" Then
                writer.WriteStartElement(op & "Result", Tempuri)
                Select Case op
                    Case "DownloadDocument", "DownloadDocumentVersion", "DownloadZip", "GetAddInPart"
                        writer.WriteString(Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(echo.OuterXml)))
                    Case Else
                        echo.WriteTo(writer)
                End Select
                writer.WriteEndElement()
            End If
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
        Return text.ToString()
    End Function

    Private Shared Function Fault(ByVal reason As String) As String
        Dim text As New System.IO.StringWriter()
        Using writer As XmlWriter = XmlWriter.Create(text, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            writer.WriteStartElement("soap", "Envelope", SoapEnvelope)
            writer.WriteStartElement("Body", SoapEnvelope)
            writer.WriteStartElement("Fault", SoapEnvelope)
            writer.WriteElementString("faultcode", "soap:Client")
            writer.WriteElementString("faultstring", reason)
            writer.WriteElementString("detail", "")
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
        Return text.ToString()
    End Function

    ' CRC-32 (IEEE, reflected polynomial &HEDB88320), bit by bit.
    Private Shared Function Crc32(ByVal data() As Byte) As UInteger
        Dim crc As UInteger = &HFFFFFFFFUI
        For Each b As Byte In data
            crc = crc Xor b
            For bit As Integer = 1 To 8
                crc = If((crc And 1UI) <> 0, (crc >> 1) Xor &HEDB88320UI, crc >> 1)
            Next
        Next
        Return Not crc
    End Function
End Class
