Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts DeleteDomain without blocking; the outcome is reported only through
    ''' DeleteDomainCompleted. userState tags the call so a handler can tell concurrent calls
    ''' apart, and the same object cannot be reused while an earlier call with it is still
    ''' pending.
    ''' </summary>
    Public Sub DeleteDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' Assigning only when the field is Nothing keeps a single delegate for the life of the
        ' instance instead of allocating one per call.
        If (Me.DeleteDomainOperationCompleted Is Nothing) Then
            Me.DeleteDomainOperationCompleted = AddressOf Me.OnDeleteDomainOperationCompleted
        End If
        ' The operation name must equal the name of a method on this class that carries
        ' SoapDocumentMethodAttribute, because the serialization settings are read from that
        ' method. The array must follow that method's parameter order. Completion is posted
        ' back through the context captured here, which under Windows Forms is the UI thread.
        Me.InvokeAsync("DeleteDomain", New Object() {AuthenticationTicket, DomainName}, Me.DeleteDomainOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per call, whether the call succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnDeleteDomainOperationCompleted(ByVal arg As Object)
        ' The hidden event field is Nothing when no handler is attached. In that case the
        ' result, and any error, are dropped without notice.
        If (Not (Me.DeleteDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed to the handler, not thrown, so a handler must
            ' check them before reading the result.
            RaiseEvent DeleteDomainCompleted(Me, New DeleteDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal wrapped: the parameters travel as child elements of one request element
    ''' in the tempuri.org namespace, and the first string is sent as the SOAPAction header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDomains", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDomains(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' Blocks the calling thread until the reply arrives or Timeout elapses. A SOAP fault
        ' from the server is thrown here as SoapException. Calling this from the UI thread
        ' freezes the form for the whole round trip.
        Dim results() As Object = Me.Invoke("GetDomains", New Object() {AuthenticationTicket})
        ' Element 0 holds the return value. If the reply carries no result element, this is
        ' Nothing rather than an exception.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' asyncState comes back as IAsyncResult.AsyncState. The callback may run on a thread-pool
    ''' thread, so it must not touch controls directly, unlike handlers of GetDomainsCompleted.
    ''' </summary>
    Public Function BeginGetDomains(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDomains", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must be given the IAsyncResult returned by BeginGetDomains. Errors from the call surface
    ''' here, not in the Begin method.
    ''' </summary>
    Public Function EndGetDomains(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Passes no user state, so handlers cannot use UserState to tell overlapping GetDomains
    ''' calls apart.
    ''' </summary>
    Public Overloads Sub GetDomainsAsync(ByVal AuthenticationTicket As String)
        Me.GetDomainsAsync(AuthenticationTicket, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same pattern as DeleteDomainAsync: the result is delivered only to GetDomainsCompleted
    ''' handlers.
    ''' </summary>
    Public Overloads Sub GetDomainsAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        If (Me.GetDomainsOperationCompleted Is Nothing) Then
            Me.GetDomainsOperationCompleted = AddressOf Me.OnGetDomainsOperationCompleted
        End If
        Me.InvokeAsync("GetDomains", New Object() {AuthenticationTicket}, Me.GetDomainsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDomainsOperationCompleted(ByVal arg As Object)
        ' With no handler attached the returned domain list is discarded.
        If (Not (Me.GetDomainsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDomainsCompleted(Me, New GetDomainsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        Dim results() As Object = Me.Invoke("GetDomain", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDomain", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    Public Function EndGetDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub GetDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        Me.GetDomainAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    Public Overloads Sub GetDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        If (Me.GetDomainOperationCompleted Is Nothing) Then
            Me.GetDomainOperationCompleted = AddressOf Me.OnGetDomainOperationCompleted
        End If
        Me.InvokeAsync("GetDomain", New Object() {AuthenticationTicket, DomainName}, Me.GetDomainOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDomainOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDomainCompleted(Me, New GetDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal NewDomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String) As System.Xml.XmlNode
        ' Order is significant: each value is serialized under the parameter name at the same
        ' position, so swapping DomainName and NewDomainName here would swap them on the wire.
        ' The two Booleans are boxed into the Object array.
        Dim results() As Object = Me.Invoke("UpdateDomain", New Object() {AuthenticationTicket, DomainName, NewDomainName, Anonymous, Hidden, WelcomeMessage})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginUpdateDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal NewDomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateDomain", New Object() {AuthenticationTicket, DomainName, NewDomainName, Anonymous, Hidden, WelcomeMessage}, callback, asyncState)
    End Function
    
    Public Function EndUpdateDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub UpdateDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal NewDomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String)
        Me.UpdateDomainAsync(AuthenticationTicket, DomainName, NewDomainName, Anonymous, Hidden, WelcomeMessage, Nothing)
    End Sub
    
    Public Overloads Sub UpdateDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal NewDomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String, ByVal userState As Object)
        If (Me.UpdateDomainOperationCompleted Is Nothing) Then
            Me.UpdateDomainOperationCompleted = AddressOf Me.OnUpdateDomainOperationCompleted
        End If
        ' Must list the values in the same order as the synchronous UpdateDomain call above,
        ' since both map positions to that method's parameters.
        Me.InvokeAsync("UpdateDomain", New Object() {AuthenticationTicket, DomainName, NewDomainName, Anonymous, Hidden, WelcomeMessage}, Me.UpdateDomainOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDomainOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDomainCompleted(Me, New UpdateDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ArchiveDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ArchiveDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        Dim results() As Object = Me.Invoke("ArchiveDomain", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginArchiveDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ArchiveDomain", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    Public Function EndArchiveDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub ArchiveDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        Me.ArchiveDomainAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    Public Overloads Sub ArchiveDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        If (Me.ArchiveDomainOperationCompleted Is Nothing) Then
            Me.ArchiveDomainOperationCompleted = AddressOf Me.OnArchiveDomainOperationCompleted
        End If
        Me.InvokeAsync("ArchiveDomain", New Object() {AuthenticationTicket, DomainName}, Me.ArchiveDomainOperationCompleted, userState)
    End Sub
    
    Private Sub OnArchiveDomainOperationCompleted(ByVal arg As Object)
        If (Not (Me.ArchiveDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ArchiveDomainCompleted(Me, New ArchiveDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UnarchiveDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UnarchiveDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        Dim results() As Object = Me.Invoke("UnarchiveDomain", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginUnarchiveDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UnarchiveDomain", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    Public Function EndUnarchiveDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub UnarchiveDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        Me.UnarchiveDomainAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    Public Overloads Sub UnarchiveDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        If (Me.UnarchiveDomainOperationCompleted Is Nothing) Then
            Me.UnarchiveDomainOperationCompleted = AddressOf Me.OnUnarchiveDomainOperationCompleted
        End If
        Me.InvokeAsync("UnarchiveDomain", New Object() {AuthenticationTicket, DomainName}, Me.UnarchiveDomainOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnarchiveDomainOperationCompleted(ByVal arg As Object)
        If (Not (Me.UnarchiveDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UnarchiveDomainCompleted(Me, New UnarchiveDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DomainExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DomainExists(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        Dim results() As Object = Me.Invoke("DomainExists", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginDomainExists(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DomainExists", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    Public Function EndDomainExists(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub DomainExistsAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        Me.DomainExistsAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    Public Overloads Sub DomainExistsAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        If (Me.DomainExistsOperationCompleted Is Nothing) Then
            Me.DomainExistsOperationCompleted = AddressOf Me.OnDomainExistsOperationCompleted
        End If
        Me.InvokeAsync("DomainExists", New Object() {AuthenticationTicket, DomainName}, Me.DomainExistsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDomainExistsOperationCompleted(ByVal arg As Object)
        If (Not (Me.DomainExistsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DomainExistsCompleted(Me, New DomainExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDomainFlows", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDomainFlows(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        Dim results() As Object = Me.Invoke("GetDomainFlows", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetDomainFlows(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDomainFlows", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    Public Function EndGetDomainFlows(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetDomainFlowsAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        Me.GetDomainFlowsAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    Public Overloads Sub GetDomainFlowsAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        If (Me.GetDomainFlowsOperationCompleted Is Nothing) Then
            Me.GetDomainFlowsOperationCompleted = AddressOf Me.OnGetDomainFlowsOperationCompleted
        End If
        Me.InvokeAsync("GetDomainFlows", New Object() {AuthenticationTicket, DomainName}, Me.GetDomainFlowsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDomainFlowsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDomainFlowsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDomainFlowsCompleted(Me, New GetDomainFlowsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAllUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAllUsers(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        Dim results() As Object = Me.Invoke("GetAllUsers", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetAllUsers(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetAllUsers", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    Public Function EndGetAllUsers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetAllUsersAsync(ByVal AuthenticationTicket As String)
        Me.GetAllUsersAsync(AuthenticationTicket, Nothing)
    End Sub
    
    Public Overloads Sub GetAllUsersAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        If (Me.GetAllUsersOperationCompleted Is Nothing) Then
            Me.GetAllUsersOperationCompleted = AddressOf Me.OnGetAllUsersOperationCompleted
        End If
        Me.InvokeAsync("GetAllUsers", New Object() {AuthenticationTicket}, Me.GetAllUsersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAllUsersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAllUsersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAllUsersCompleted(Me, New GetAllUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCoWorkers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCoWorkers(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        Dim results() As Object = Me.Invoke("GetCoWorkers", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetCoWorkers(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetCoWorkers", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    Public Function EndGetCoWorkers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetCoWorkersAsync(ByVal AuthenticationTicket As String)
        Me.GetCoWorkersAsync(AuthenticationTicket, Nothing)
    End Sub
    
    Public Overloads Sub GetCoWorkersAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        If (Me.GetCoWorkersOperationCompleted Is Nothing) Then
            Me.GetCoWorkersOperationCompleted = AddressOf Me.OnGetCoWorkersOperationCompleted
        End If
        Me.InvokeAsync("GetCoWorkers", New Object() {AuthenticationTicket}, Me.GetCoWorkersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCoWorkersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCoWorkersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCoWorkersCompleted(Me, New GetCoWorkersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUser(ByVal AuthenticationTicket As String, ByVal UserName As String) As System.Xml.XmlNode
        Dim results() As Object = Me.Invoke("GetUser", New Object() {AuthenticationTicket, UserName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetUser(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetUser", New Object() {AuthenticationTicket, UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetUser(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetUserAsync(ByVal AuthenticationTicket As String, ByVal UserName As String)
        Me.GetUserAsync(AuthenticationTicket, UserName, Nothing)
    End Sub
    
    Public Overloads Sub GetUserAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal userState As Object)
        If (Me.GetUserOperationCompleted Is Nothing) Then
            Me.GetUserOperationCompleted = AddressOf Me.OnGetUserOperationCompleted
        End If
        Me.InvokeAsync("GetUser", New Object() {AuthenticationTicket, UserName}, Me.GetUserOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserCompleted(Me, New GetUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUser(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal FirstName As String, ByVal LastName As String, ByVal EmailAddress As String, ByVal Password As String, ByVal ReadOnlyUser As Boolean, ByVal AuthenticationSource As String) As System.Xml.XmlNode
        ' ReadOnlyUser is boxed into the array. Reordering the Visual Basic parameters without
        ' reordering this array would send each value under another parameter's name.
        Dim results() As Object = Me.Invoke("CreateUser", New Object() {AuthenticationTicket, DomainName, UserName, FirstName, LastName, EmailAddress, Password, ReadOnlyUser, AuthenticationSource})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Carries the same nine values as CreateUser plus callback and asyncState, which are not
    ''' sent to the server.
    ''' </summary>
    Public Function BeginCreateUser(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal FirstName As String, ByVal LastName As String, ByVal EmailAddress As String, ByVal Password As String, ByVal ReadOnlyUser As Boolean, ByVal AuthenticationSource As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateUser", New Object() {AuthenticationTicket, DomainName, UserName, FirstName, LastName, EmailAddress, Password, ReadOnlyUser, AuthenticationSource}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Exceptions raised while creating the user, including SOAP faults, are thrown here.
    ''' </summary>
    Public Function EndCreateUser(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload taking userState, passing Nothing.
    ''' </summary>
    Public Overloads Sub CreateUserAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal FirstName As String, ByVal LastName As String, ByVal EmailAddress As String, ByVal Password As String, ByVal ReadOnlyUser As Boolean, ByVal AuthenticationSource As String)
        Me.CreateUserAsync(AuthenticationTicket, DomainName, UserName, FirstName, LastName, EmailAddress, Password, ReadOnlyUser, AuthenticationSource, Nothing)
    End Sub
    
End Class
