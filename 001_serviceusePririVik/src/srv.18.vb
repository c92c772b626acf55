' Gives callers typed access to a remote SOAP service's domain-membership, manager, search-paging
' and property-set operations, most of them offered in three calling styles that all end in the
' base client protocol. A blocking method sends its arguments through Invoke and returns the first
' element of the reply array as an XmlNode. A Begin/End pair splits that same exchange around an
' IAsyncResult. An Async overload pair starts the call through InvokeAsync and later raises a
' Completed event from a private handler. Every style packs the arguments into an object array
' whose order must match the operation's parameter order, and names the operation by a string that
' has to match a method of this class; the event style keeps one lazily created callback delegate
' per operation for all calls on the instance.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Function BeginAddUserGroupAsDomainMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the call without blocking and returns at once. The three values are placed in the
        ' array in the order the operation declares them, so swapping DomainName and GroupName
        ' here would send each value under the other's element name. The IAsyncResult returned
        ' must later be handed to EndAddUserGroupAsDomainMember to collect the reply.
        Return Me.BeginInvoke("AddUserGroupAsDomainMember", New Object() {AuthenticationTicket, DomainName, GroupName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddUserGroupAsDomainMember(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits if the exchange has not finished yet, and it rethrows any failure from
        ' the call, such as a SOAP fault, here rather than in the Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 of the reply array is the operation's return value. If the reply carries no
        ' content this yields Nothing, since CType of Nothing to a reference type gives Nothing; a
        ' non-XmlNode value would throw InvalidCastException instead.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddUserGroupAsDomainMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String)
        ' Forwards with a userState of Nothing. Completions of calls made through this overload
        ' therefore cannot be told apart by their state object.
        Me.AddUserGroupAsDomainMemberAsync(AuthenticationTicket, DomainName, GroupName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddUserGroupAsDomainMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal userState As Object)
        ' The delegate is created on the first event-based call and reused for every later one, so
        ' all calls of this operation share one callback.
        If (Me.AddUserGroupAsDomainMemberOperationCompleted Is Nothing) Then
            Me.AddUserGroupAsDomainMemberOperationCompleted = AddressOf Me.OnAddUserGroupAsDomainMemberOperationCompleted
        End If
        ' Returns immediately. When the reply or a failure arrives, the base class runs the stored
        ' delegate through the synchronization context captured at this call, so a UI caller
        ' receives completion on its own thread. userState comes back unchanged in the event
        ' arguments.
        Me.InvokeAsync("AddUserGroupAsDomainMember", New Object() {AuthenticationTicket, DomainName, GroupName}, Me.AddUserGroupAsDomainMemberOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base-class callback to the public event by repacking results, error, cancel flag
    ''' and userState into this operation's own event-argument type.
    ''' </summary>
    Private Sub OnAddUserGroupAsDomainMemberOperationCompleted(ByVal arg As Object)
        ' The Event-suffixed name is the hidden backing field of the event. Testing it first skips
        ' building arguments when nothing is subscribed, in which case a failed or cancelled call
        ' passes unnoticed.
        If (Not (Me.AddUserGroupAsDomainMemberCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this delegate an InvokeCompletedEventArgs; any other argument type
            ' would throw InvalidCastException at this cast.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed on rather than element 0, leaving it to the
            ' event-argument type to pick out the XmlNode. Error holds the exception when the call
            ' failed.
            RaiseEvent AddUserGroupAsDomainMemberCompleted(Me, New AddUserGroupAsDomainMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveUserGroupFromDomainMembership", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RemoveUserGroupFromDomainMembership(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String) As System.Xml.XmlNode
        ' Blocks until the reply arrives. The string must equal this method's own name so the base
        ' class can find the SoapDocumentMethod attribute above and serialize the three strings as
        ' wrapped literal elements in this order.
        Dim results() As Object = Me.Invoke("RemoveUserGroupFromDomainMembership", New Object() {AuthenticationTicket, DomainName, GroupName})
        ' A SOAP fault surfaces from Invoke as an exception before this line runs, so the cast
        ' only ever sees the array of a completed reply.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRemoveUserGroupFromDomainMembership(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' asyncState is only carried through to the returned IAsyncResult for the caller's use; it
        ' is never sent to the service.
        Return Me.BeginInvoke("RemoveUserGroupFromDomainMembership", New Object() {AuthenticationTicket, DomainName, GroupName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRemoveUserGroupFromDomainMembership(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Pass exactly the IAsyncResult that BeginRemoveUserGroupFromDomainMembership returned;
        ' this call blocks until that exchange is done.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemoveUserGroupFromDomainMembershipAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String)
        ' With Nothing as userState, the completion event is the only way to learn the outcome of
        ' calls started here.
        Me.RemoveUserGroupFromDomainMembershipAsync(AuthenticationTicket, DomainName, GroupName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemoveUserGroupFromDomainMembershipAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal userState As Object)
        ' Lazy creation as in the add operation; after the first call this test is always false
        ' for the lifetime of the instance.
        If (Me.RemoveUserGroupFromDomainMembershipOperationCompleted Is Nothing) Then
            Me.RemoveUserGroupFromDomainMembershipOperationCompleted = AddressOf Me.OnRemoveUserGroupFromDomainMembershipOperationCompleted
        End If
        ' A fresh argument array is built per call, so changing the caller's variables after this
        ' returns does not alter what is sent.
        Me.InvokeAsync("RemoveUserGroupFromDomainMembership", New Object() {AuthenticationTicket, DomainName, GroupName}, Me.RemoveUserGroupFromDomainMembershipOperationCompleted, userState)
    End Sub
    
    Private Sub OnRemoveUserGroupFromDomainMembershipOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the result and any error are discarded here. Subscribe to
        ' RemoveUserGroupFromDomainMembershipCompleted before starting the call to be sure of
        ' seeing the outcome.
        If (Not (Me.RemoveUserGroupFromDomainMembershipCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is reported as given by the base class; a cancelled call still reaches
            ' this handler and raises the event.
            RaiseEvent RemoveUserGroupFromDomainMembershipCompleted(Me, New RemoveUserGroupFromDomainMembershipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddManagerToDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddManagerToDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String) As System.Xml.XmlNode
        ' The proxy does no checking of its own. Empty or Nothing strings go to the serializer
        ' unchanged, and any rejection comes back from the service as a fault thrown by Invoke.
        Dim results() As Object = Me.Invoke("AddManagerToDomain", New Object() {AuthenticationTicket, DomainName, UserName})
        ' The returned XmlNode is handed to the caller as received; this class does not interpret
        ' its content.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAddManagerToDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Mirrors AddManagerToDomain, with the same three strings in the same order, plus the
        ' callback and state that the base class keeps with the IAsyncResult.
        Return Me.BeginInvoke("AddManagerToDomain", New Object() {AuthenticationTicket, DomainName, UserName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddManagerToDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Errors raised during the asynchronous exchange only appear when this End call is made,
        ' so skipping it hides them.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddManagerToDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String)
        ' Convenience overload; it forwards to the four-argument version with Nothing as the state
        ' object.
        Me.AddManagerToDomainAsync(AuthenticationTicket, DomainName, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddManagerToDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal userState As Object)
        ' Each operation has its own delegate field, so completions of manager additions never
        ' reach another operation's handler.
        If (Me.AddManagerToDomainOperationCompleted Is Nothing) Then
            ' Assigned once and then reused, so every call hands InvokeAsync the same delegate
            ' instance.
            Me.AddManagerToDomainOperationCompleted = AddressOf Me.OnAddManagerToDomainOperationCompleted
        End If
        ' The operation name string selects both the method metadata and the SOAP action; a
        ' mismatch with the blocking method's name would make the base class unable to find it.
        Me.InvokeAsync("AddManagerToDomain", New Object() {AuthenticationTicket, DomainName, UserName}, Me.AddManagerToDomainOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddManagerToDomainOperationCompleted(ByVal arg As Object)
        ' Checked on each completion, so subscribing or unsubscribing while calls are pending
        ' affects those calls too.
        If (Not (Me.AddManagerToDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised with this proxy as sender, which lets one handler serve several proxy
            ' instances.
            RaiseEvent AddManagerToDomainCompleted(Me, New AddManagerToDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveManagerFromDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RemoveManagerFromDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Same request shape as AddManagerToDomain; only the operation name differs, so these two
        ' are easy to confuse when editing.
        Dim results() As Object = Me.Invoke("RemoveManagerFromDomain", New Object() {AuthenticationTicket, DomainName, UserName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRemoveManagerFromDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback may be Nothing, in which case the caller must collect the result by calling
        ' EndRemoveManagerFromDomain with the returned IAsyncResult.
        Return Me.BeginInvoke("RemoveManagerFromDomain", New Object() {AuthenticationTicket, DomainName, UserName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRemoveManagerFromDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A Nothing result is returned as Nothing; callers should test for it before reading child
        ' nodes.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemoveManagerFromDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String)
        Me.RemoveManagerFromDomainAsync(AuthenticationTicket, DomainName, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemoveManagerFromDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal userState As Object)
        ' The delegate test keeps one shared callback for every removal started through the event
        ' style.
        If (Me.RemoveManagerFromDomainOperationCompleted Is Nothing) Then
            Me.RemoveManagerFromDomainOperationCompleted = AddressOf Me.OnRemoveManagerFromDomainOperationCompleted
        End If
        ' Completion is delivered through OnRemoveManagerFromDomainOperationCompleted, never
        ' directly to the caller.
        Me.InvokeAsync("RemoveManagerFromDomain", New Object() {AuthenticationTicket, DomainName, UserName}, Me.RemoveManagerFromDomainOperationCompleted, userState)
    End Sub
    
    Private Sub OnRemoveManagerFromDomainOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the reply is dropped with no exception surfacing anywhere.
        If (Not (Me.RemoveManagerFromDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' userState is copied into the event arguments so a handler can match this completion
            ' to the call that started it.
            RaiseEvent RemoveManagerFromDomainCompleted(Me, New RemoveManagerFromDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Search", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Search(ByVal AuthenticationTicket As String, ByVal xmlcriteria As String, ByVal SortBy As String, ByVal AscendingOrder As Boolean) As System.Xml.XmlNode
        ' AscendingOrder is boxed into the object array. xmlcriteria travels as an ordinary string
        ' element, so any XML inside it is escaped as text rather than embedded as markup.
        Dim results() As Object = Me.Invoke("Search", New Object() {AuthenticationTicket, xmlcriteria, SortBy, AscendingOrder})
        ' The proxy keeps no record of this search. The page calls below send only the ticket and
        ' detail flags, so any result position is kept outside this class.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSearch(ByVal AuthenticationTicket As String, ByVal xmlcriteria As String, ByVal SortBy As String, ByVal AscendingOrder As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Four request values in the order ticket, criteria, sort key and direction, followed by
        ' the base-class callback and state.
        Return Me.BeginInvoke("Search", New Object() {AuthenticationTicket, xmlcriteria, SortBy, AscendingOrder}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSearch(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same single-element unpacking as every other End method in this class.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SearchAsync(ByVal AuthenticationTicket As String, ByVal xmlcriteria As String, ByVal SortBy As String, ByVal AscendingOrder As Boolean)
        ' Forwards with Nothing as userState, like the other short Async overloads.
        Me.SearchAsync(AuthenticationTicket, xmlcriteria, SortBy, AscendingOrder, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SearchAsync(ByVal AuthenticationTicket As String, ByVal xmlcriteria As String, ByVal SortBy As String, ByVal AscendingOrder As Boolean, ByVal userState As Object)
        If (Me.SearchOperationCompleted Is Nothing) Then
            ' Created on first use; all later searches on this instance reuse it.
            Me.SearchOperationCompleted = AddressOf Me.OnSearchOperationCompleted
        End If
        ' Starting a new search while a page request is still pending sends both independently;
        ' this class imposes no ordering between them.
        Me.InvokeAsync("Search", New Object() {AuthenticationTicket, xmlcriteria, SortBy, AscendingOrder}, Me.SearchOperationCompleted, userState)
    End Sub
    
    Private Sub OnSearchOperationCompleted(ByVal arg As Object)
        ' SearchCompletedEvent is the backing field of SearchCompleted; an empty invocation list
        ' skips the event entirely.
        If (Not (Me.SearchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four base-class values are passed positionally, so their order must match the
            ' event-argument constructor.
            RaiseEvent SearchCompleted(Me, New SearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNextSearchPage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNextSearchPage(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Five Boolean flags follow the ticket in a fixed order. Because they all share one type,
        ' passing them in the wrong order still compiles and silently requests different detail.
        Dim results() As Object = Me.Invoke("GetNextSearchPage", New Object() {AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetNextSearchPage(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The flag order here must match the blocking method exactly, because the array is
        ' serialized by position against that method's parameters.
        Return Me.BeginInvoke("GetNextSearchPage", New Object() {AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetNextSearchPage(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the page request finishes, then rethrows any failure it hit.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetNextSearchPageAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Adds Nothing as userState and otherwise passes all six values through unchanged.
        Me.GetNextSearchPageAsync(AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetNextSearchPageAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        If (Me.GetNextSearchPageOperationCompleted Is Nothing) Then
            ' One shared callback for every next-page request made through the event style.
            Me.GetNextSearchPageOperationCompleted = AddressOf Me.OnGetNextSearchPageOperationCompleted
        End If
        ' Several page requests may be outstanding at once; each completes through the same
        ' handler and can be told apart only by its userState.
        Me.InvokeAsync("GetNextSearchPage", New Object() {AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions}, Me.GetNextSearchPageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNextSearchPageOperationCompleted(ByVal arg As Object)
        ' Skips work when no handler is attached to GetNextSearchPageCompleted.
        If (Not (Me.GetNextSearchPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised once per completed call, whether it succeeded, failed or was cancelled.
            RaiseEvent GetNextSearchPageCompleted(Me, New GetNextSearchPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPreviousSearchPage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPreviousSearchPage(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Takes the same ticket and flag set as GetNextSearchPage and differs only in the
        ' operation name sent.
        Dim results() As Object = Me.Invoke("GetPreviousSearchPage", New Object() {AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetPreviousSearchPage(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' As with the next-page variant, a wrong flag order compiles but changes what is
        ' requested.
        Return Me.BeginInvoke("GetPreviousSearchPage", New Object() {AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetPreviousSearchPage(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the page as the XmlNode taken from element 0 of the reply.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPreviousSearchPageAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Short form that forwards with a Nothing state object.
        Me.GetPreviousSearchPageAsync(AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPreviousSearchPageAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        If (Me.GetPreviousSearchPageOperationCompleted Is Nothing) Then
            ' Lazily bound once, then reused for every later previous-page call.
            Me.GetPreviousSearchPageOperationCompleted = AddressOf Me.OnGetPreviousSearchPageOperationCompleted
        End If
        ' The array is rebuilt on each call from the current argument values.
        Me.InvokeAsync("GetPreviousSearchPage", New Object() {AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions}, Me.GetPreviousSearchPageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPreviousSearchPageOperationCompleted(ByVal arg As Object)
        ' Unsubscribed completions are discarded without notice.
        If (Not (Me.GetPreviousSearchPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Event arguments carry the full reply array along with error, cancel flag and state.
            RaiseEvent GetPreviousSearchPageCompleted(Me, New GetPreviousSearchPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPropertySetDefinitions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPropertySetDefinitions(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' Sends only the ticket. GetPropertySetDefinitions1, by contrast, adds a domain filter and
        ' three applies-to flags.
        Dim results() As Object = Me.Invoke("GetPropertySetDefinitions", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetPropertySetDefinitions(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array has a single element, the ticket, followed by the base-class callback and
        ' state.
        Return Me.BeginInvoke("GetPropertySetDefinitions", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetPropertySetDefinitions(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Cast of element 0 as in every End method; a reply of the wrong type throws here.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPropertySetDefinitionsAsync(ByVal AuthenticationTicket As String)
        ' Forwards with Nothing as the state object.
        Me.GetPropertySetDefinitionsAsync(AuthenticationTicket, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPropertySetDefinitionsAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        If (Me.GetPropertySetDefinitionsOperationCompleted Is Nothing) Then
            ' Bound once on first use and kept for the life of the proxy.
            Me.GetPropertySetDefinitionsOperationCompleted = AddressOf Me.OnGetPropertySetDefinitionsOperationCompleted
        End If
        ' Completion is routed to OnGetPropertySetDefinitionsOperationCompleted through the stored
        ' delegate.
        Me.InvokeAsync("GetPropertySetDefinitions", New Object() {AuthenticationTicket}, Me.GetPropertySetDefinitionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPropertySetDefinitionsOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers before building event arguments.
        If (Not (Me.GetPropertySetDefinitionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Sender is this proxy; the handler receives the full reply array and status.
            RaiseEvent GetPropertySetDefinitionsCompleted(Me, New GetPropertySetDefinitionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPropertySetDefinitions1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPropertySetDefinitions1(ByVal AuthenticationTicket As String, ByVal DomainNameFilter As String, ByVal AppliesToDocuments As Boolean, ByVal AppliesToFolders As Boolean, ByVal AppliesToUsers As Boolean) As System.Xml.XmlNode
        ' Published under its own operation name with a trailing 1, so the service sees a separate
        ' operation from GetPropertySetDefinitions. The three Boolean flags share one type, so
        ' their order is easy to mix up.
        Dim results() As Object = Me.Invoke("GetPropertySetDefinitions1", New Object() {AuthenticationTicket, DomainNameFilter, AppliesToDocuments, AppliesToFolders, AppliesToUsers})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetPropertySetDefinitions1(ByVal AuthenticationTicket As String, ByVal DomainNameFilter As String, ByVal AppliesToDocuments As Boolean, ByVal AppliesToFolders As Boolean, ByVal AppliesToUsers As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The filter and flags are packed after the ticket in the same order as in the blocking
        ' method.
        Return Me.BeginInvoke("GetPropertySetDefinitions1", New Object() {AuthenticationTicket, DomainNameFilter, AppliesToDocuments, AppliesToFolders, AppliesToUsers}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetPropertySetDefinitions1(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns whatever definitions node the reply holds, or Nothing if the reply is empty.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPropertySetDefinitions1Async(ByVal AuthenticationTicket As String, ByVal DomainNameFilter As String, ByVal AppliesToDocuments As Boolean, ByVal AppliesToFolders As Boolean, ByVal AppliesToUsers As Boolean)
        ' Adds Nothing as userState to the five forwarded values.
        Me.GetPropertySetDefinitions1Async(AuthenticationTicket, DomainNameFilter, AppliesToDocuments, AppliesToFolders, AppliesToUsers, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPropertySetDefinitions1Async(ByVal AuthenticationTicket As String, ByVal DomainNameFilter As String, ByVal AppliesToDocuments As Boolean, ByVal AppliesToFolders As Boolean, ByVal AppliesToUsers As Boolean, ByVal userState As Object)
        If (Me.GetPropertySetDefinitions1OperationCompleted Is Nothing) Then
            ' The suffixed operation keeps its own delegate field, separate from the unsuffixed
            ' lookup's.
            Me.GetPropertySetDefinitions1OperationCompleted = AddressOf Me.OnGetPropertySetDefinitions1OperationCompleted
        End If
        ' The operation name string includes the suffix; dropping it would call the other
        ' operation with the wrong argument count.
        Me.InvokeAsync("GetPropertySetDefinitions1", New Object() {AuthenticationTicket, DomainNameFilter, AppliesToDocuments, AppliesToFolders, AppliesToUsers}, Me.GetPropertySetDefinitions1OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPropertySetDefinitions1OperationCompleted(ByVal arg As Object)
        ' No subscriber means the result is dropped.
        If (Not (Me.GetPropertySetDefinitions1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Repacks the base-class completion data into this operation's own event-argument
            ' type.
            RaiseEvent GetPropertySetDefinitions1Completed(Me, New GetPropertySetDefinitions1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPropertySetFieldOptions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPropertySetFieldOptions(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertyFieldName As String, ByVal OptionFilter As String) As System.Xml.XmlNode
        ' The proxy gives OptionFilter no meaning of its own; it is sent as the fourth element,
        ' after the set and field names.
        Dim results() As Object = Me.Invoke("GetPropertySetFieldOptions", New Object() {AuthenticationTicket, PropertySetName, PropertyFieldName, OptionFilter})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetPropertySetFieldOptions(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertyFieldName As String, ByVal OptionFilter As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four values in the same order as the blocking call, followed by callback and state.
        Return Me.BeginInvoke("GetPropertySetFieldOptions", New Object() {AuthenticationTicket, PropertySetName, PropertyFieldName, OptionFilter}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetPropertySetFieldOptions(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is cast to XmlNode as in every other End method.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPropertySetFieldOptionsAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertyFieldName As String, ByVal OptionFilter As String)
        ' Forwards to the overload that also takes userState, passing Nothing for it.
        Me.GetPropertySetFieldOptionsAsync(AuthenticationTicket, PropertySetName, PropertyFieldName, OptionFilter, Nothing)
    End Sub
    
End Class
