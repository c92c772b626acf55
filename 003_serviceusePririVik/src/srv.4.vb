' Client-side proxy methods for a SOAP web service, where each remote operation is offered in
' three call styles that all go through the SoapHttpClientProtocol base class. A synchronous
' method passes the operation name and an argument array to Invoke and casts the first element of
' the returned array to the result type. Begin/End pairs wrap BeginInvoke and EndInvoke for the
' IAsyncResult pattern. The ...Async overloads call InvokeAsync with a per-operation callback
' delegate, which is cached in a field on first use; when the call completes, that delegate raises
' the matching Completed event with arguments built from the invocation results. The operation
' name string must match the public method carrying the SoapDocumentMethod attribute, and the
' argument array must follow that method's parameter order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' For every Public Event, Visual Basic creates a hidden backing field named after the event
    ''' with an Event suffix. That field stays Nothing until a handler is attached, and the
    ''' On...OperationCompleted methods below test it before raising anything.
    ''' </summary>
    Public Event CreateUserGroupCompleted As CreateUserGroupCompletedEventHandler
    
    Public Event DeleteUsergroupCompleted As DeleteUsergroupCompletedEventHandler
    
    Public Event UpdateUserGroupNameCompleted As UpdateUserGroupNameCompletedEventHandler
    
    Public Event GetUserGroupMembersCompleted As GetUserGroupMembersCompletedEventHandler
    
    Public Event AddUsergroupMemberCompleted As AddUsergroupMemberCompletedEventHandler
    
    Public Event RemoveUsergroupMemberCompleted As RemoveUsergroupMemberCompletedEventHandler
    
    Public Event GetDomainMembersCompleted As GetDomainMembersCompletedEventHandler
    
    Public Event GetLocalUsersCompleted As GetLocalUsersCompletedEventHandler
    
    Public Event GetManagersCompleted As GetManagersCompletedEventHandler
    
    Public Event AddUserAsDomainMemberCompleted As AddUserAsDomainMemberCompletedEventHandler
    
    Public Event RemoveUserFromDomainMembershipCompleted As RemoveUserFromDomainMembershipCompletedEventHandler
    
    Public Event AddUserGroupAsDomainMemberCompleted As AddUserGroupAsDomainMemberCompletedEventHandler
    
    Public Event RemoveUserGroupFromDomainMembershipCompleted As RemoveUserGroupFromDomainMembershipCompletedEventHandler
    
    Public Event AddManagerToDomainCompleted As AddManagerToDomainCompletedEventHandler
    
    Public Event RemoveManagerFromDomainCompleted As RemoveManagerFromDomainCompletedEventHandler
    
    Public Event SearchCompleted As SearchCompletedEventHandler
    
    Public Event GetNextSearchPageCompleted As GetNextSearchPageCompletedEventHandler
    
    Public Event GetPreviousSearchPageCompleted As GetPreviousSearchPageCompletedEventHandler
    
    Public Event GetPropertySetDefinitionsCompleted As GetPropertySetDefinitionsCompletedEventHandler
    
    Public Event GetPropertySetDefinitions1Completed As GetPropertySetDefinitions1CompletedEventHandler
    
    Public Event GetPropertySetFieldOptionsCompleted As GetPropertySetFieldOptionsCompletedEventHandler
    
    Public Event GetPropertySetDefinitionCompleted As GetPropertySetDefinitionCompletedEventHandler
    
    Public Event CreatePropertySetDefinitionCompleted As CreatePropertySetDefinitionCompletedEventHandler
    
    Public Event UpdatePropertySetDefinitionCompleted As UpdatePropertySetDefinitionCompletedEventHandler
    
    Public Event DeletePropertySetDefinitionCompleted As DeletePropertySetDefinitionCompletedEventHandler
    
    Public Event AddPropertySetFieldCompleted As AddPropertySetFieldCompletedEventHandler
    
    Public Event SetPropertySetLookupFieldParametersForMYSQLCompleted As SetPropertySetLookupFieldParametersForMYSQLCompletedEventHandler
    
    Public Event SetPropertySetLookupFieldParametersForSQLServerCompleted As SetPropertySetLookupFieldParametersForSQLServerCompletedEventHandler
    
    Public Event SetPropertySetLookupFieldParametersForORACLECompleted As SetPropertySetLookupFieldParametersForORACLECompletedEventHandler
    
    Public Event AddPropertySetFieldOptionCompleted As AddPropertySetFieldOptionCompletedEventHandler
    
    Public Event DeletePropertySetFieldOptionCompleted As DeletePropertySetFieldOptionCompletedEventHandler
    
    Public Event DeletePropertySetFieldCompleted As DeletePropertySetFieldCompletedEventHandler
    
    Public Event GetDocumentTypesCompleted As GetDocumentTypesCompletedEventHandler
    
    ''' <summary>
    ''' The first argument becomes the SOAPAction header. Literal use with the Wrapped style sends
    ''' the parameters as child elements of an element named after the method, in the tempuri.org
    ''' namespace given for both the request and the response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MaintenanceBeat", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub MaintenanceBeat()
        ' New Object(-1) {} is a zero-length array, because -1 is the upper bound, so no
        ' parameters are serialized. Invoke blocks until the response arrives and throws if the
        ' service returns a fault, and the result array is ignored because the operation returns
        ' nothing.
        Me.Invoke("MaintenanceBeat", New Object(-1) {})
    End Sub
    
    ''' <summary>
    ''' Returns at once without waiting for the response. When the call finishes, callback is
    ''' invoked, and asyncState comes back through the AsyncState property of the returned
    ''' IAsyncResult.
    ''' </summary>
    Public Function BeginMaintenanceBeat(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("MaintenanceBeat", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must be given the IAsyncResult from the matching Begin call. It blocks if the call is still
    ''' running, and any error from the remote call is thrown here rather than in Begin.
    ''' </summary>
    Public Sub EndMaintenanceBeat(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Convenience overload that supplies Nothing as the userState, so the completion event cannot
    ''' tell this call apart from other concurrent calls by state.
    ''' </summary>
    Public Overloads Sub MaintenanceBeatAsync()
        Me.MaintenanceBeatAsync(Nothing)
    End Sub
    
    Public Overloads Sub MaintenanceBeatAsync(ByVal userState As Object)
        ' The callback delegate is created once and reused by every later async call of this
        ' operation, so repeated calls do not allocate a new delegate.
        If (Me.MaintenanceBeatOperationCompleted Is Nothing) Then
            Me.MaintenanceBeatOperationCompleted = AddressOf Me.OnMaintenanceBeatOperationCompleted
        End If
        ' InvokeAsync returns at once and later passes an InvokeCompletedEventArgs to the cached
        ' delegate, carrying the results, the error, the cancellation flag and this userState.
        Me.InvokeAsync("MaintenanceBeat", New Object(-1) {}, Me.MaintenanceBeatOperationCompleted, userState)
    End Sub
    
    Private Sub OnMaintenanceBeatOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the outcome is dropped silently, including any error, because
        ' nothing else observes it.
        If (Not (Me.MaintenanceBeatCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation has no return value, so plain AsyncCompletedEventArgs is used without
            ' results. Handlers must check Error and Cancelled to learn whether the call
            ' succeeded.
            RaiseEvent MaintenanceBeatCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServerInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ServerInfo() As System.Xml.XmlNode
        ' Invoke returns an Object array whose element 0 is the deserialized return value. With
        ' one return value and no ByRef parameters, it is the only entry.
        Dim results() As Object = Me.Invoke("ServerInfo", New Object(-1) {})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginServerInfo(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ServerInfo", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads element 0 of the EndInvoke results, just as the synchronous ServerInfo reads element 0
    ''' of the Invoke results.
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
            ' Unlike the void operation above, the raw Results array is handed to the typed event
            ' arguments so that handlers can reach the returned XmlNode.
            RaiseEvent ServerInfoCompleted(Me, New ServerInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAddInInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAddInInfo(ByVal AddInName As String) As System.Xml.XmlNode
        ' The one-element array carries AddInName in the position of the method's only parameter,
        ' and it is serialized as a child element with that parameter name.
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
    
    ''' <summary>
    ''' Forwards to the two-argument overload with Nothing as userState.
    ''' </summary>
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
    
    ''' <summary>
    ''' The XmlElement attribute on the return type makes the response element base64-encoded text
    ''' in the XML, which is decoded into the byte array before it reaches the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAddInPart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAddInPart(ByVal AddInName As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        Dim results() As Object = Me.Invoke("GetAddInPart", New Object() {AddInName})
        Return CType(results(0),Byte())
    End Function
    
    Public Function BeginGetAddInPart(ByVal AddInName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetAddInPart", New Object() {AddInName}, callback, asyncState)
    End Function
    
    Public Function EndGetAddInPart(ByVal asyncResult As System.IAsyncResult) As Byte()
        ' The base64 content arrives already decoded, so element 0 is cast straight to Byte().
        Dim results() As Object = Me.EndInvoke(asyncResult)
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
        ' Same guard as the other completion handlers: the typed arguments are built only when at
        ' least one GetAddInPartCompleted handler is attached.
        If (Not (Me.GetAddInPartCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAddInPartCompleted(Me, New GetAddInPartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LogOut", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LogOut(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' The ticket string is sent as the AuthenticationTicket element, and the service's reply
        ' is returned as an XmlNode for the caller to inspect.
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
    
    ''' <summary>
    ''' Forwards to the overload that takes userState, passing Nothing.
    ''' </summary>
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
    
    ''' <summary>
    ''' This operation takes two parameters, and they are serialized as elements in declaration
    ''' order, TrustedUserPwd first and then UserName.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateTicketforUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateTicketforUser(ByVal TrustedUserPwd As String, ByVal UserName As String) As System.Xml.XmlNode
        ' The array order must match the parameter order of the method, because Invoke binds array
        ' elements to parameters by position.
        Dim results() As Object = Me.Invoke("CreateTicketforUser", New Object() {TrustedUserPwd, UserName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' The same two arguments in the same order, followed by the standard callback and state pair.
    ''' </summary>
    Public Function BeginCreateTicketforUser(ByVal TrustedUserPwd As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateTicketforUser", New Object() {TrustedUserPwd, UserName}, callback, asyncState)
    End Function
    
    Public Function EndCreateTicketforUser(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Passes both arguments through unchanged with a Nothing userState.
    ''' </summary>
    Public Overloads Sub CreateTicketforUserAsync(ByVal TrustedUserPwd As String, ByVal UserName As String)
        Me.CreateTicketforUserAsync(TrustedUserPwd, UserName, Nothing)
    End Sub
    
    Public Overloads Sub CreateTicketforUserAsync(ByVal TrustedUserPwd As String, ByVal UserName As String, ByVal userState As Object)
        ' The delegate is cached lazily like those of the other operations, so the completion
        ' handler is bound only once per proxy instance.
        If (Me.CreateTicketforUserOperationCompleted Is Nothing) Then
            Me.CreateTicketforUserOperationCompleted = AddressOf Me.OnCreateTicketforUserOperationCompleted
        End If
        ' The argument order here again must match the method signature. Completion is reported
        ' through the cached delegate with the given userState.
        Me.InvokeAsync("CreateTicketforUser", New Object() {TrustedUserPwd, UserName}, Me.CreateTicketforUserOperationCompleted, userState)
    End Sub
    
End Class
