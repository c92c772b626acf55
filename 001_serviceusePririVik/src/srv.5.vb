' A client proxy for a SOAP web service: every remote operation shown here is reached in three
' ways, as a blocking call, as a Begin/End pair built on IAsyncResult, and as a pair of ...Async
' overloads that report back through a Completed event. Each call packs its arguments into an
' Object array in parameter order and hands it, with the operation name, to the inherited Invoke,
' BeginInvoke or InvokeAsync. Those serialize a wrapped, literal SOAP body as described by the
' method's SoapDocumentMethod attribute and send it to the proxy's Url. The only state these
' methods keep themselves is one cached completion delegate per operation. The event-driven path
' depends on those delegates, on the events' hidden backing fields, and on the inherited settings
' shared by every call on one instance.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Declaring an event in Visual Basic also creates a hidden delegate field named after the
    ''' event with an Event suffix; the completion callbacks below read fields of that form, such as
    ''' MaintenanceBeatCompletedEvent, to see whether any handler is attached.
    ''' </summary>
    Public Event AddPropertySetFieldCompleted As AddPropertySetFieldCompletedEventHandler
    
    Public Event SetPropertySetLookupFieldParametersForMYSQLCompleted As SetPropertySetLookupFieldParametersForMYSQLCompletedEventHandler
    
    Public Event SetPropertySetLookupFieldParametersForSQLServerCompleted As SetPropertySetLookupFieldParametersForSQLServerCompletedEventHandler
    
    Public Event SetPropertySetLookupFieldParametersForORACLECompleted As SetPropertySetLookupFieldParametersForORACLECompletedEventHandler
    
    Public Event AddPropertySetFieldOptionCompleted As AddPropertySetFieldOptionCompletedEventHandler
    
    Public Event DeletePropertySetFieldOptionCompleted As DeletePropertySetFieldOptionCompletedEventHandler
    
    Public Event DeletePropertySetFieldCompleted As DeletePropertySetFieldCompletedEventHandler
    
    Public Event GetDocumentTypesCompleted As GetDocumentTypesCompletedEventHandler
    
    ''' <summary>
    ''' The first argument becomes the SOAPAction header, and the namespaces qualify the request and
    ''' response elements. Wrapped style puts the arguments inside one element named after the
    ''' operation, with one child element per parameter, so renaming a parameter of an attributed
    ''' method changes the message the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MaintenanceBeat", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub MaintenanceBeat()
        ' New Object(-1) {} is an array with upper bound -1, so it has zero elements; the
        ' operation sends no arguments. The string must equal the name of this attributed method,
        ' because Invoke uses it to find the method whose attribute and signature drive
        ' serialization.
        Me.Invoke("MaintenanceBeat", New Object(-1) {})
    End Sub
    
    ''' <summary>
    ''' Starts the same request without blocking. The returned IAsyncResult must later be passed to
    ''' EndMaintenanceBeat to finish the call and see any failure; the callback receives it when the
    ''' response arrives.
    ''' </summary>
    Public Function BeginMaintenanceBeat(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("MaintenanceBeat", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke blocks until the call completes and rethrows any exception the call raised, for
    ''' example a SoapException for a server fault, so errors from the Begin path surface here and
    ''' not in BeginMaintenanceBeat.
    ''' </summary>
    Public Sub EndMaintenanceBeat(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as the user state, so its completion cannot be told
    ''' apart by state from other pending MaintenanceBeat calls.
    ''' </summary>
    Public Overloads Sub MaintenanceBeatAsync()
        Me.MaintenanceBeatAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' The userState object identifies this call to the inherited CancelAsync and is handed back in
    ''' the completion event's UserState. A non-Nothing state must be distinct from the state of
    ''' every call still pending on this proxy, otherwise the base class refuses to start the new
    ''' one.
    ''' </summary>
    Public Overloads Sub MaintenanceBeatAsync(ByVal userState As Object)
        ' The delegate is built once and kept in a field, so every asynchronous MaintenanceBeat
        ' call on this instance reuses the same callback object instead of allocating a new one.
        If (Me.MaintenanceBeatOperationCompleted Is Nothing) Then
            Me.MaintenanceBeatOperationCompleted = AddressOf Me.OnMaintenanceBeatOperationCompleted
        End If
        ' InvokeAsync returns at once. When the response arrives, the cached callback is posted
        ' through the synchronization context captured at this point, so a call started on a UI
        ' thread has its completion run on that thread.
        Me.InvokeAsync("MaintenanceBeat", New Object(-1) {}, Me.MaintenanceBeatOperationCompleted, userState)
    End Sub
    
    Private Sub OnMaintenanceBeatOperationCompleted(ByVal arg As Object)
        ' With no handler attached the completion is dropped without a trace, including any Error,
        ' because errors from the ...Async path are reported only through the event arguments.
        If (Not (Me.MaintenanceBeatCompletedEvent) Is Nothing) Then
            ' The base class always passes an InvokeCompletedEventArgs boxed as Object, so this
            ' cast only restores the type it already has.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' MaintenanceBeat returns nothing, so the plain AsyncCompletedEventArgs carries only
            ' the error, cancellation flag and user state, and Results is not forwarded.
            RaiseEvent MaintenanceBeatCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServerInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ServerInfo() As System.Xml.XmlNode
        ' Invoke returns the return value followed by any out parameters. ServerInfo has none, so
        ' results holds exactly one element, the response element deserialized as an XmlNode.
        Dim results() As Object = Me.Invoke("ServerInfo", New Object(-1) {})
        ' If the response element is missing, results(0) is Nothing, and CType of Nothing to a
        ' reference type yields Nothing; callers should check for that before reading the node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginServerInfo(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ServerInfo", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke rethrows a failure from the asynchronous call here; on success the first result
    ''' element is the XmlNode that the blocking ServerInfo would have returned.
    ''' </summary>
    Public Function EndServerInfo(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub ServerInfoAsync()
        Me.ServerInfoAsync(Nothing)
    End Sub
    
    Public Overloads Sub ServerInfoAsync(ByVal userState As Object)
        If (Me.ServerInfoOperationCompleted Is Nothing) Then
            Me.ServerInfoOperationCompleted = AddressOf Me.OnServerInfoOperationCompleted
        End If
        Me.InvokeAsync("ServerInfo", New Object(-1) {}, Me.ServerInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnServerInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.ServerInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike the MaintenanceBeat callback, this one forwards the whole Results array into
            ' ServerInfoCompletedEventArgs, since the operation has a return value that the
            ' handler needs.
            RaiseEvent ServerInfoCompleted(Me, New ServerInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAddInInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAddInInfo(ByVal AddInName As String) As System.Xml.XmlNode
        ' The single argument is sent as the only child element of the wrapped request, named
        ' after the AddInName parameter; passing Nothing still makes the call, leaving the server
        ' to handle the absent value.
        Dim results() As Object = Me.Invoke("GetAddInInfo", New Object() {AddInName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetAddInInfo(ByVal AddInName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetAddInInfo", New Object() {AddInName}, callback, asyncState)
    End Function
    
    Public Function EndGetAddInInfo(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetAddInInfoAsync(ByVal AddInName As String)
        Me.GetAddInInfoAsync(AddInName, Nothing)
    End Sub
    
    Public Overloads Sub GetAddInInfoAsync(ByVal AddInName As String, ByVal userState As Object)
        If (Me.GetAddInInfoOperationCompleted Is Nothing) Then
            Me.GetAddInInfoOperationCompleted = AddressOf Me.OnGetAddInInfoOperationCompleted
        End If
        Me.InvokeAsync("GetAddInInfo", New Object() {AddInName}, Me.GetAddInInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAddInInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAddInInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAddInInfoCompleted(Me, New GetAddInInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAddInPart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAddInPart(ByVal AddInName As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        Dim results() As Object = Me.Invoke("GetAddInPart", New Object() {AddInName})
        ' The decoded payload is returned as it arrived, with no check of its length or contents.
        Return CType(results(0),Byte())
    End Function
    
    Public Function BeginGetAddInPart(ByVal AddInName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetAddInPart", New Object() {AddInName}, callback, asyncState)
    End Function
    
    Public Function EndGetAddInPart(ByVal asyncResult As System.IAsyncResult) As Byte()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same conversion as the blocking GetAddInPart: the first result element, already decoded
        ' from base64, is cast back to a Byte array.
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub GetAddInPartAsync(ByVal AddInName As String)
        Me.GetAddInPartAsync(AddInName, Nothing)
    End Sub
    
    Public Overloads Sub GetAddInPartAsync(ByVal AddInName As String, ByVal userState As Object)
        If (Me.GetAddInPartOperationCompleted Is Nothing) Then
            Me.GetAddInPartOperationCompleted = AddressOf Me.OnGetAddInPartOperationCompleted
        End If
        Me.InvokeAsync("GetAddInPart", New Object() {AddInName}, Me.GetAddInPartOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAddInPartOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAddInPartCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the raw Results array inside GetAddInPartCompletedEventArgs, so
            ' the decoded bytes reach it only through that wrapper.
            RaiseEvent GetAddInPartCompleted(Me, New GetAddInPartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LogOut", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LogOut(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' The ticket string is passed through unchanged as the only request element, and the
        ' server's reply comes back as an unparsed XmlNode for the caller to inspect.
        Dim results() As Object = Me.Invoke("LogOut", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginLogOut(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("LogOut", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    Public Function EndLogOut(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub LogOutAsync(ByVal AuthenticationTicket As String)
        Me.LogOutAsync(AuthenticationTicket, Nothing)
    End Sub
    
    Public Overloads Sub LogOutAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        If (Me.LogOutOperationCompleted Is Nothing) Then
            Me.LogOutOperationCompleted = AddressOf Me.OnLogOutOperationCompleted
        End If
        Me.InvokeAsync("LogOut", New Object() {AuthenticationTicket}, Me.LogOutOperationCompleted, userState)
    End Sub
    
    Private Sub OnLogOutOperationCompleted(ByVal arg As Object)
        If (Not (Me.LogOutCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LogOutCompleted(Me, New LogOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateTicketforUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateTicketforUser(ByVal TrustedUserPwd As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Array positions are matched to the attributed method's parameters in order, so
        ' TrustedUserPwd must stay first and UserName second; swapping them would send the
        ' password value inside the UserName element.
        Dim results() As Object = Me.Invoke("CreateTicketforUser", New Object() {TrustedUserPwd, UserName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginCreateTicketforUser(ByVal TrustedUserPwd As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two arguments, in the same order as the blocking call, followed by the callback and
        ' state that BeginInvoke passes back through the IAsyncResult.
        Return Me.BeginInvoke("CreateTicketforUser", New Object() {TrustedUserPwd, UserName}, callback, asyncState)
    End Function
    
    Public Function EndCreateTicketforUser(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub CreateTicketforUserAsync(ByVal TrustedUserPwd As String, ByVal UserName As String)
        Me.CreateTicketforUserAsync(TrustedUserPwd, UserName, Nothing)
    End Sub
    
    Public Overloads Sub CreateTicketforUserAsync(ByVal TrustedUserPwd As String, ByVal UserName As String, ByVal userState As Object)
        If (Me.CreateTicketforUserOperationCompleted Is Nothing) Then
            Me.CreateTicketforUserOperationCompleted = AddressOf Me.OnCreateTicketforUserOperationCompleted
        End If
        ' The argument array is built afresh on each call, so later changes to the caller's
        ' variables do not affect a request that is already pending.
        Me.InvokeAsync("CreateTicketforUser", New Object() {TrustedUserPwd, UserName}, Me.CreateTicketforUserOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateTicketforUserOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateTicketforUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateTicketforUserCompleted(Me, New CreateTicketforUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuthenticateUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AuthenticateUser(ByVal UID As String, ByVal PWD As String) As System.Xml.XmlNode
        ' UID and PWD go into the request body as separate child elements named after the
        ' parameters; the XmlNode reply is returned to the caller without being interpreted here.
        Dim results() As Object = Me.Invoke("AuthenticateUser", New Object() {UID, PWD})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginAuthenticateUser(ByVal UID As String, ByVal PWD As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("AuthenticateUser", New Object() {UID, PWD}, callback, asyncState)
    End Function
    
    Public Function EndAuthenticateUser(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub AuthenticateUserAsync(ByVal UID As String, ByVal PWD As String)
        Me.AuthenticateUserAsync(UID, PWD, Nothing)
    End Sub
    
    Public Overloads Sub AuthenticateUserAsync(ByVal UID As String, ByVal PWD As String, ByVal userState As Object)
        If (Me.AuthenticateUserOperationCompleted Is Nothing) Then
            Me.AuthenticateUserOperationCompleted = AddressOf Me.OnAuthenticateUserOperationCompleted
        End If
        ' Completion is reported through AuthenticateUserCompleted, and only when a handler is
        ' attached at the moment the response arrives, not when the call starts.
        Me.InvokeAsync("AuthenticateUser", New Object() {UID, PWD}, Me.AuthenticateUserOperationCompleted, userState)
    End Sub
    
    Private Sub OnAuthenticateUserOperationCompleted(ByVal arg As Object)
        If (Not (Me.AuthenticateUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AuthenticateUserCompleted(Me, New AuthenticateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/isValidTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function isValidTicket(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' As with every blocking operation here, this waits for the server's reply on the calling
        ' thread, and any transport error or SOAP fault is thrown from Invoke to the caller.
        Dim results() As Object = Me.Invoke("isValidTicket", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginisValidTicket(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("isValidTicket", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    Public Function EndisValidTicket(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub isValidTicketAsync(ByVal AuthenticationTicket As String)
        Me.isValidTicketAsync(AuthenticationTicket, Nothing)
    End Sub
    
    Public Overloads Sub isValidTicketAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        If (Me.isValidTicketOperationCompleted Is Nothing) Then
            Me.isValidTicketOperationCompleted = AddressOf Me.OnisValidTicketOperationCompleted
        End If
        Me.InvokeAsync("isValidTicket", New Object() {AuthenticationTicket}, Me.isValidTicketOperationCompleted, userState)
    End Sub
    
    Private Sub OnisValidTicketOperationCompleted(ByVal arg As Object)
        If (Not (Me.isValidTicketCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The callback is named by prefixing On to the operation name, keeping the operation's
            ' lowercase first letter, so the field, callback and event names all follow from the
            ' operation name.
            RaiseEvent isValidTicketCompleted(Me, New isValidTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UserExists(ByVal AuthenticationTicket As String, ByVal UserName As String) As System.Xml.XmlNode
        ' The ticket and the user name are sent in that order as two child elements; the reply
        ' node is cast without being inspected.
        Dim results() As Object = Me.Invoke("UserExists", New Object() {AuthenticationTicket, UserName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginUserExists(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UserExists", New Object() {AuthenticationTicket, UserName}, callback, asyncState)
    End Function
    
    Public Function EndUserExists(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub UserExistsAsync(ByVal AuthenticationTicket As String, ByVal UserName As String)
        Me.UserExistsAsync(AuthenticationTicket, UserName, Nothing)
    End Sub
    
    Public Overloads Sub UserExistsAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal userState As Object)
        If (Me.UserExistsOperationCompleted Is Nothing) Then
            Me.UserExistsOperationCompleted = AddressOf Me.OnUserExistsOperationCompleted
        End If
        ' The cached UserExistsOperationCompleted delegate is shared by every pending UserExists
        ' call on this instance, and each response is told apart only by its userState.
        Me.InvokeAsync("UserExists", New Object() {AuthenticationTicket, UserName}, Me.UserExistsOperationCompleted, userState)
    End Sub
    
    Private Sub OnUserExistsOperationCompleted(ByVal arg As Object)
        If (Not (Me.UserExistsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UserExistsCompleted(Me, New UserExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateFolder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateFolder(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Path is passed through as an uninterpreted string; any formatting or validation of it is
        ' left to the server, which reports the outcome in the returned XmlNode.
        Dim results() As Object = Me.Invoke("CreateFolder", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginCreateFolder(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateFolder", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    Public Function EndCreateFolder(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub CreateFolderAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        Me.CreateFolderAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    Public Overloads Sub CreateFolderAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        If (Me.CreateFolderOperationCompleted Is Nothing) Then
            Me.CreateFolderOperationCompleted = AddressOf Me.OnCreateFolderOperationCompleted
        End If
        ' Each asynchronous CreateFolder call goes through the same cached callback, which turns
        ' the InvokeCompletedEventArgs into CreateFolderCompletedEventArgs before raising the
        ' event.
        Me.InvokeAsync("CreateFolder", New Object() {AuthenticationTicket, Path}, Me.CreateFolderOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateFolderOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateFolderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event's sender is this proxy instance, which lets one handler serve several
            ' proxies and tell them apart.
            RaiseEvent CreateFolderCompleted(Me, New CreateFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteFolder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteFolder(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Same request shape as CreateFolder, with the operation name swapped; the server's reply
        ' comes back as an XmlNode and is cast without being examined.
        Dim results() As Object = Me.Invoke("DeleteFolder", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginDeleteFolder(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the DeleteFolder request without blocking; the IAsyncResult returned carries the
        ' callback and asyncState given here.
        Return Me.BeginInvoke("DeleteFolder", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
End Class
