' Walks through the srv proxy against the srv.asmx address given as the first argument.
Module Program
    ''' <summary>
    ''' args(0) must hold the full srv.asmx address. With no argument the run stops with
    ''' IndexOutOfRangeException before any call is made.
    ''' </summary>
    Sub Main(ByVal args() As String)
        Dim client As New srv()
        client.Url = args(0)

        ' The text of the node that AuthenticateUser returns is the ticket that every later call
        ' in Main passes first.
        Dim ticket As String = client.AuthenticateUser("demo", "secret").InnerText
        Console.WriteLine("Ticket:   " & ticket)
        Console.WriteLine("Folder:   " & client.CreateFolder(ticket, "/Demo").OuterXml)
        Console.WriteLine("Listing:  " & client.GetFolders(ticket, "/Demo", False, False, False, False).OuterXml)

        ' The upload takes three steps on one handler: create the handler, send the content as one
        ' chunk with its CRC-32 in hex, then bind the handler to a document path.
        Dim handler As String = client.CreateUploadHandler(ticket, 65536).InnerText
        Dim content() As Byte = System.Text.Encoding.UTF8.GetBytes("Hello from the example.")
        Dim crc As Integer = New serviceuse.CRC().GetCrc32(content)
        Console.WriteLine("Chunk:    " & client.UploadFileChunk(ticket, handler, content, Hex(crc), True).OuterXml)
        Console.WriteLine("Upload:   " & client.UploadDocumentWithHandler(ticket, "/Demo/hello.txt", handler).OuterXml)
        Console.WriteLine("Download: " & System.Text.Encoding.UTF8.GetString(client.DownloadDocument(ticket, "/Demo/hello.txt")))

        ' The event keeps Main from returning before GetFolderCompleted runs. When e.Error is set,
        ' the handler prints the error, because reading e.Result would throw.
        Dim done As New System.Threading.ManualResetEvent(False)
        AddHandler client.GetFolderCompleted, Sub(sender As Object, e As GetFolderCompletedEventArgs)
                                                  Console.WriteLine("Async:    " & If(e.Error Is Nothing, e.Result.OuterXml, e.Error.Message))
                                                  done.Set()
                                              End Sub
        client.GetFolderAsync(ticket, "/Demo", True, False, False, False)
        done.WaitOne()
    End Sub
End Module
