Imports System.ComponentModel
Imports System.Reflection

' Starts the stand-in document server once, and calls the proxy's operations in every form.
Public Module Calls
    ''' <summary>
    ''' Lazy runs StartStandIn only on the first read of Address, so every test in the run shares
    ''' one server and one port.
    ''' </summary>
    Private ReadOnly server As New Lazy(Of String)(AddressOf StartStandIn)

    Public ReadOnly Property Address As String
        Get
            Return server.Value
        End Get
    End Property

    Private Function StartStandIn() As String
        Dim port As Integer = FreePort()
        Dim standIn As New DocServer.StandIn(port)
        standIn.Start()
        Return "http://127.0.0.1:" & port & "/irdotnet/srv.asmx"
    End Function

    Public Function FreePort() As Integer
        Dim probe As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        probe.Start()
        ' Assigning to the function name sets the result and still lets probe.Stop run afterwards.
        FreePort = CType(probe.LocalEndpoint, System.Net.IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' A fresh proxy for each call keeps one form's pending calls and handlers away from the next
    ''' form.
    ''' </summary>
    Public Function Proxy() As srv
        Return New srv With {.Url = Address}
    End Function

    ' Waits for one Completed event of an Async call.
    Public Class Completion
        Public Args As AsyncCompletedEventArgs
        Public ReadOnly Done As New System.Threading.ManualResetEvent(False)

        Public Sub OnCompleted(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
            Args = e
            Done.Set()
        End Sub

        ''' <summary>
        ''' The event is looked up by the name op &amp; "Completed". OnCompleted binds to it because
        ''' a delegate may target a method whose parameter is a base type of the event's arguments.
        ''' </summary>
        Public Function Await(ByVal proxy As srv, ByVal op As String, ByVal start As Action) As AsyncCompletedEventArgs
            Dim completed As EventInfo = GetType(srv).GetEvent(op & "Completed")
            Dim handler As [Delegate] = [Delegate].CreateDelegate(completed.EventHandlerType, Me, GetType(Completion).GetMethod("OnCompleted"))
            completed.AddEventHandler(proxy, handler)
            ' With no SynchronizationContext on this thread, Completed is raised on a thread pool
            ' thread, not posted to a context that this blocked thread would have to serve.
            System.Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
            start()
            ' A call that never completes fails the test after 30 seconds instead of hanging it.
            Assert.True(Done.WaitOne(30000), op & "Completed was not raised")
            ' Removing the handler means a proxy used again does not report into this Completion.
            completed.RemoveEventHandler(proxy, handler)
            Return Args
        End Function
    End Class

    ' Calls each operation blocking, through Begin/End, and through both Async overloads, each time with
    ' other values, and checks that the stand-in's echo names the operation and holds every parameter.
    Public Sub Covers(ByVal ParamArray ops() As String)
        For Each op As String In ops
            Dim sync As MethodInfo = GetType(srv).GetMethod(op)
            Dim parameters() As ParameterInfo = sync.GetParameters()
            ' Form 0 is the blocking call, 1 is Begin/End, 2 is the Async overload with a
            ' userState token, and 3 is the Async overload without one.
            For form As Integer = 0 To 3
                Dim values() As Object = ValuesFor(op, parameters, form)
                Dim client As srv = Proxy()
                Dim result As Object
                Select Case form
                    Case 0
                        result = sync.Invoke(client, values)
                    Case 1
                        ' Begin methods take the operation's arguments, then a callback and a
                        ' state object, both passed as Nothing here.
                        Dim pending As IAsyncResult = CType(GetType(srv).GetMethod("Begin" & op).Invoke(client, values.Concat({Nothing, Nothing}).ToArray()), IAsyncResult)
                        result = GetType(srv).GetMethod("End" & op).Invoke(client, {pending})
                    Case Else
                        Dim token As Object = If(form = 2, New Object(), Nothing)
                        Dim arguments() As Object = If(form = 2, values.Concat({token}).ToArray(), values)
                        ' The Async overload is picked by the runtime types of the arguments. Form
                        ' 2's token is a plain Object.
                        Dim start As MethodInfo = GetType(srv).GetMethod(op & "Async", Array.ConvertAll(arguments, Function(a) If(a Is Nothing, GetType(Object), a.GetType())))
                        Dim e As AsyncCompletedEventArgs = New Completion().Await(client, op, Sub() start.Invoke(client, arguments))
                        Assert.Null(e.Error)
                        ' The token passed to the call must come back as UserState, as the same
                        ' instance.
                        If form = 2 Then Assert.Same(token, e.UserState)
                        Dim resultProperty As PropertyInfo = e.GetType().GetProperty("Result")
                        result = If(resultProperty Is Nothing, Nothing, resultProperty.GetValue(e))
                End Select
                ' Void operations give nothing to compare.
                If sync.ReturnType Is GetType(Void) Then Continue For
                Dim echo As XmlNode = TryCast(result, XmlNode)
                If TypeOf result Is Byte() Then
                    Dim document As New XmlDocument()
                    document.LoadXml(System.Text.Encoding.UTF8.GetString(CType(result, Byte())))
                    echo = document.DocumentElement
                End If
                Assert.Equal(op, echo.LocalName)
                Assert.Equal(parameters.Select(Function(p) p.Name), echo.ChildNodes.Cast(Of XmlNode)().Select(Function(n) n.LocalName))
                Assert.Equal(values.Select(AddressOf Wire), echo.ChildNodes.Cast(Of XmlNode)().Select(Function(n) n.InnerText))
            Next
        Next
    End Sub

    ' Values that differ for every parameter and every form; ChunkHEXCRC is the CRC of the FileChunk.
    Private Function ValuesFor(ByVal op As String, ByVal parameters() As ParameterInfo, ByVal form As Integer) As Object()
        ' An operation with no parameters gets an empty array, because the upper bound is -1.
        Dim result(parameters.Length - 1) As Object
        For i As Integer = 0 To parameters.Length - 1
            Dim name As String = op & "." & parameters(i).Name & "." & form
            Select Case parameters(i).ParameterType
                ' The number encodes form and position: in form 2 the third parameter (i = 2) gets
                ' 203.
                Case GetType(Integer) : result(i) = form * 100 + i + 1
                Case GetType(Short) : result(i) = CShort(form * 100 + i + 1)
                ' Booleans alternate along the parameters and flip between forms: form 0 gives
                ' True, False, True and so on, form 1 the reverse.
                Case GetType(Boolean) : result(i) = (i + form) Mod 2 = 0
                ' Month and day are i + 1, so a valid date needs the parameter at index 11 or
                ' lower. The minute carries the form.
                Case GetType(Date) : result(i) = New Date(2000 + form, i + 1, i + 1, i, form, 0)
                Case GetType(Byte()) : result(i) = System.Text.Encoding.UTF8.GetBytes(name)
                Case GetType(XmlNode) : result(i) = New XmlDocument().CreateElement("rule")
                    CType(result(i), XmlNode).InnerText = name
                ' ChunkHEXCRC gets the hex CRC-32 of the parameter just before it, which must be
                ' the Byte() chunk. Any other string gets a name such as "Search.Query.1" that is
                ' unique per operation, parameter and form.
                Case Else : result(i) = If(parameters(i).Name = "ChunkHEXCRC", Hex(New serviceuse.CRC().GetCrc32(CType(result(i - 1), Byte()))), name)
            End Select
        Next
        Return result
    End Function

    ' The text a value travels as.
    Public Function Wire(ByVal value As Object) As String
        If TypeOf value Is Byte() Then Return Convert.ToBase64String(CType(value, Byte()))
        ' XmlConvert gives the lowercase "true" and "false" used on the wire, where CStr would
        ' give "True".
        If TypeOf value Is Boolean Then Return XmlConvert.ToString(CBool(value))
        ' The dates ValuesFor builds have whole seconds and no time zone, so this format is their
        ' wire text.
        If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-ddTHH:mm:ss")
        ' An XmlNode is compared by its text, which the echoed parameter element also holds.
        If TypeOf value Is XmlNode Then Return CType(value, XmlNode).InnerText
        Return CStr(value)
    End Function
End Module
