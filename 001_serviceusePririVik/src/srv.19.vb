' Client-side SOAP calls to a web service that manages property set definitions, their fields, and
' the database lookups behind those fields. Each remote operation can be called three ways: a
' blocking call through Invoke, a Begin/End pair built on BeginInvoke and EndInvoke, and an
' event-based Async method whose completion comes back through a private handler. The class shares
' per-operation completion delegates, created on first use, and the Completed events that those
' handlers raise. Every synchronous and End method turns the first reply value into an XmlNode.
' Each Begin call must be matched by the End call of the same operation, using the IAsyncResult
' that Begin returned.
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
    Public Overloads Sub GetPropertySetFieldOptionsAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertyFieldName As String, ByVal OptionFilter As String, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in a field of the class, so
        ' later calls reuse one delegate instead of allocating a new one each time. Every call to
        ' this operation then completes through the single
        ' OnGetPropertySetFieldOptionsOperationCompleted handler.
        If (Me.GetPropertySetFieldOptionsOperationCompleted Is Nothing) Then
            Me.GetPropertySetFieldOptionsOperationCompleted = AddressOf Me.OnGetPropertySetFieldOptionsOperationCompleted
        End If
        ' InvokeAsync returns at once. The base class sends the request in the background and
        ' later calls the cached delegate, posting it to the synchronization context that was
        ' current here, such as a forms UI thread. The four values become the wrapped request's
        ' child elements in this order, while userState is not sent and comes back only in the
        ' completion arguments.
        Me.InvokeAsync("GetPropertySetFieldOptions", New Object() {AuthenticationTicket, PropertySetName, PropertyFieldName, OptionFilter}, Me.GetPropertySetFieldOptionsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Shared completion target for every GetPropertySetFieldOptionsAsync call. arg is typed Object
    ''' because this is a SendOrPostCallback target, and the base class passes an
    ''' InvokeCompletedEventArgs in it.
    ''' </summary>
    Private Sub OnGetPropertySetFieldOptionsOperationCompleted(ByVal arg As Object)
        ' VB creates GetPropertySetFieldOptionsCompletedEvent as the backing delegate of the
        ' GetPropertySetFieldOptionsCompleted event. It is Nothing when no handler is attached,
        ' and in that case the result, including any error, is dropped without notice.
        If (Not (Me.GetPropertySetFieldOptionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged. Handlers must check
            ' Error and Cancelled first, because a failed or cancelled call carries no usable
            ' reply values.
            RaiseEvent GetPropertySetFieldOptionsCompleted(Me, New GetPropertySetFieldOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPropertySetDefinition", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String) As System.Xml.XmlNode
        ' Blocking call. Invoke finds this method by its name string, reads its
        ' SoapDocumentMethodAttribute (literal, wrapped), serializes the two arguments in order
        ' and waits for the reply. A SOAP fault surfaces here as a SoapException and a transport
        ' failure as a WebException.
        Dim results() As Object = Me.Invoke("GetPropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName})
        ' results(0) is the operation's return value. CType passes Nothing through as Nothing and
        ' throws InvalidCastException if the reply was deserialized as something other than an
        ' XmlNode.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetPropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same request without blocking. callback runs on a worker thread when the reply
        ' arrives, and asyncState comes back through the returned IAsyncResult. The method name
        ' string must match the synchronous method so the same SOAP metadata is used.
        Return Me.BeginInvoke("GetPropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetPropertySetDefinition(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke must receive the IAsyncResult from BeginGetPropertySetDefinition. If the reply
        ' has not arrived yet it blocks, and it rethrows any fault or transport error raised
        ' during the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same conversion as the synchronous call: Nothing stays Nothing, and a non-XmlNode value
        ' throws InvalidCastException.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String)
        ' Overload without state, which forwards Nothing as userState. Completion handlers then
        ' see Nothing in UserState and cannot tell such calls apart by it.
        Me.GetPropertySetDefinitionAsync(AuthenticationTicket, PropertySetName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal userState As Object)
        ' Lazy, one-time creation of the completion delegate, as in the other Async methods of
        ' this class.
        If (Me.GetPropertySetDefinitionOperationCompleted Is Nothing) Then
            Me.GetPropertySetDefinitionOperationCompleted = AddressOf Me.OnGetPropertySetDefinitionOperationCompleted
        End If
        ' Two values are sent. On this proxy instance, the base class rejects a non-Nothing
        ' userState that an outstanding call is already using with an ArgumentException, so
        ' concurrent calls that carry state need distinct state objects.
        Me.InvokeAsync("GetPropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName}, Me.GetPropertySetDefinitionOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPropertySetDefinitionOperationCompleted(ByVal arg As Object)
        ' Without a handler on GetPropertySetDefinitionCompleted the reply is discarded.
        If (Not (Me.GetPropertySetDefinitionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The untyped Results array is wrapped in the operation's own event args type before
            ' being raised to subscribers.
            RaiseEvent GetPropertySetDefinitionCompleted(Me, New GetPropertySetDefinitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreatePropertySetDefinition", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreatePropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String) As System.Xml.XmlNode
        ' Seven values go out in this order; the three Booleans are serialized as true/false text
        ' elements. Invoke maps array positions to the parameter names of this method, so the
        ' array and the signature must stay in step.
        Dim results() As Object = Me.Invoke("CreatePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames})
        ' The reply's first value, cast to XmlNode; a Nothing reply is returned as Nothing.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginCreatePropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same seven values as the blocking call, plus callback and asyncState, which are not sent
        ' to the service.
        Return Me.BeginInvoke("CreatePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreatePropertySetDefinition(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Pairs only with an IAsyncResult from BeginCreatePropertySetDefinition, and rethrows
        ' failures from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreatePropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String)
        ' Forwards to the state-taking overload with Nothing as userState.
        Me.CreatePropertySetDefinitionAsync(AuthenticationTicket, PropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreatePropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String, ByVal userState As Object)
        ' Delegate cached on first use so every CreatePropertySetDefinitionAsync call shares one
        ' completion path.
        If (Me.CreatePropertySetDefinitionOperationCompleted Is Nothing) Then
            Me.CreatePropertySetDefinitionOperationCompleted = AddressOf Me.OnCreatePropertySetDefinitionOperationCompleted
        End If
        ' The value list repeats the synchronous call's order exactly; a change to one array
        ' without the others would send values under the wrong element names.
        Me.InvokeAsync("CreatePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames}, Me.CreatePropertySetDefinitionOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreatePropertySetDefinitionOperationCompleted(ByVal arg As Object)
        ' No attached CreatePropertySetDefinitionCompleted handler means the outcome, success or
        ' failure, is lost.
        If (Not (Me.CreatePropertySetDefinitionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded so subscribers can tell a failed create from a
            ' successful one.
            RaiseEvent CreatePropertySetDefinitionCompleted(Me, New CreatePropertySetDefinitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdatePropertySetDefinition", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdatePropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal NewPropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String) As System.Xml.XmlNode
        ' Eight values are sent, and PropertySetName comes before NewPropertySetName. Both are
        ' strings, so swapping them in the array still compiles but sends each value under the
        ' other element name.
        Dim results() As Object = Me.Invoke("UpdatePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName, NewPropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames})
        ' Cast of the first reply value; InvalidCastException if it is not an XmlNode.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdatePropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal NewPropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous form of the update, which sends the same eight values in the same order.
        Return Me.BeginInvoke("UpdatePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName, NewPropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdatePropertySetDefinition(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must be given the IAsyncResult returned by BeginUpdatePropertySetDefinition; blocks
        ' until completion if called early.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdatePropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal NewPropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String)
        ' Stateless overload forwarding Nothing as userState.
        Me.UpdatePropertySetDefinitionAsync(AuthenticationTicket, PropertySetName, NewPropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdatePropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal NewPropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String, ByVal userState As Object)
        ' Lazy creation of the shared completion delegate for update calls.
        If (Me.UpdatePropertySetDefinitionOperationCompleted Is Nothing) Then
            Me.UpdatePropertySetDefinitionOperationCompleted = AddressOf Me.OnUpdatePropertySetDefinitionOperationCompleted
        End If
        ' Starts the update in the background; completion is posted to the context that was
        ' current at this call.
        Me.InvokeAsync("UpdatePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName, NewPropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames}, Me.UpdatePropertySetDefinitionOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdatePropertySetDefinitionOperationCompleted(ByVal arg As Object)
        ' Checks the VB backing field of UpdatePropertySetDefinitionCompleted, so nothing is
        ' raised when no handler is attached.
        If (Not (Me.UpdatePropertySetDefinitionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the raw completion data to subscribers inside the operation-specific args
            ' type.
            RaiseEvent UpdatePropertySetDefinitionCompleted(Me, New UpdatePropertySetDefinitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeletePropertySetDefinition", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeletePropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String) As System.Xml.XmlNode
        ' Blocking delete request with the ticket and the set name as its only two values.
        Dim results() As Object = Me.Invoke("DeletePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName})
        ' The reply value is returned as an XmlNode, or Nothing when the reply carries none.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeletePropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking delete; callback and asyncState stay on the client and are not serialized.
        Return Me.BeginInvoke("DeletePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeletePropertySetDefinition(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes a BeginDeletePropertySetDefinition call and rethrows any fault from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeletePropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String)
        ' Forwards to the state-taking overload with Nothing as userState.
        Me.DeletePropertySetDefinitionAsync(AuthenticationTicket, PropertySetName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeletePropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal userState As Object)
        ' Delegate created once and reused by every delete issued through the Async methods.
        If (Me.DeletePropertySetDefinitionOperationCompleted Is Nothing) Then
            Me.DeletePropertySetDefinitionOperationCompleted = AddressOf Me.OnDeletePropertySetDefinitionOperationCompleted
        End If
        ' A non-Nothing userState must not already be in use by another outstanding call on this
        ' instance.
        Me.InvokeAsync("DeletePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName}, Me.DeletePropertySetDefinitionOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeletePropertySetDefinitionOperationCompleted(ByVal arg As Object)
        ' When no DeletePropertySetDefinitionCompleted handler is attached, the reply and any
        ' error are dropped.
        If (Not (Me.DeletePropertySetDefinitionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards Results, Error, Cancelled and UserState unchanged to subscribers.
            RaiseEvent DeletePropertySetDefinitionCompleted(Me, New DeletePropertySetDefinitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddPropertySetField", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddPropertySetField(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal FieldCaption As String, ByVal FieldType As String, ByVal FieldLength As Integer, ByVal isRequired As Boolean, ByVal ControlSize As Integer, ByVal ControlOrder As Integer, ByVal ControlType As String) As System.Xml.XmlNode
        ' Ten values are sent. The Integer arguments FieldLength, ControlSize and ControlOrder are
        ' serialized as int elements, and isRequired as a Boolean, with no range checks on the
        ' client side.
        Dim results() As Object = Me.Invoke("AddPropertySetField", New Object() {AuthenticationTicket, PropertySetName, FieldName, FieldCaption, FieldType, FieldLength, isRequired, ControlSize, ControlOrder, ControlType})
        ' First reply value cast to XmlNode.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAddPropertySetField(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal FieldCaption As String, ByVal FieldType As String, ByVal FieldLength As Integer, ByVal isRequired As Boolean, ByVal ControlSize As Integer, ByVal ControlOrder As Integer, ByVal ControlType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous add, which sends the same ten values in the same order as the blocking
        ' call.
        Return Me.BeginInvoke("AddPropertySetField", New Object() {AuthenticationTicket, PropertySetName, FieldName, FieldCaption, FieldType, FieldLength, isRequired, ControlSize, ControlOrder, ControlType}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddPropertySetField(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Accepts only the IAsyncResult from BeginAddPropertySetField, and rethrows failures
        ' raised during the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddPropertySetFieldAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal FieldCaption As String, ByVal FieldType As String, ByVal FieldLength As Integer, ByVal isRequired As Boolean, ByVal ControlSize As Integer, ByVal ControlOrder As Integer, ByVal ControlType As String)
        ' Stateless overload; UserState will be Nothing in the completion arguments.
        Me.AddPropertySetFieldAsync(AuthenticationTicket, PropertySetName, FieldName, FieldCaption, FieldType, FieldLength, isRequired, ControlSize, ControlOrder, ControlType, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddPropertySetFieldAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal FieldCaption As String, ByVal FieldType As String, ByVal FieldLength As Integer, ByVal isRequired As Boolean, ByVal ControlSize As Integer, ByVal ControlOrder As Integer, ByVal ControlType As String, ByVal userState As Object)
        ' One delegate is cached for every AddPropertySetFieldAsync call.
        If (Me.AddPropertySetFieldOperationCompleted Is Nothing) Then
            Me.AddPropertySetFieldOperationCompleted = AddressOf Me.OnAddPropertySetFieldOperationCompleted
        End If
        ' The value array mirrors the blocking call's parameter order, which the serializer relies
        ' on to name the elements.
        Me.InvokeAsync("AddPropertySetField", New Object() {AuthenticationTicket, PropertySetName, FieldName, FieldCaption, FieldType, FieldLength, isRequired, ControlSize, ControlOrder, ControlType}, Me.AddPropertySetFieldOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddPropertySetFieldOperationCompleted(ByVal arg As Object)
        ' Checks whether AddPropertySetFieldCompleted has any handler before building event args.
        If (Not (Me.AddPropertySetFieldCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in the add-specific args type and raises the event on the
            ' posted context.
            RaiseEvent AddPropertySetFieldCompleted(Me, New AddPropertySetFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPropertySetLookupFieldParametersForMYSQL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetPropertySetLookupFieldParametersForMYSQL(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal MYSQL_ServerName As String, ByVal MYSQL_PortNumber As String, ByVal MYSQL_UserName As String, ByVal MYSQL_Password As String, ByVal MYSQL_DataBasename As String, ByVal sqlSentence As String) As System.Xml.XmlNode
        ' Nine values go out. MYSQL_PortNumber is a String, so the port travels as text and the
        ' client does no numeric check. sqlSentence is sent as given in the request body.
        Dim results() As Object = Me.Invoke("SetPropertySetLookupFieldParametersForMYSQL", New Object() {AuthenticationTicket, PropertySetName, FieldName, MYSQL_ServerName, MYSQL_PortNumber, MYSQL_UserName, MYSQL_Password, MYSQL_DataBasename, sqlSentence})
        ' The reply's first value is returned as an XmlNode.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetPropertySetLookupFieldParametersForMYSQL(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal MYSQL_ServerName As String, ByVal MYSQL_PortNumber As String, ByVal MYSQL_UserName As String, ByVal MYSQL_Password As String, ByVal MYSQL_DataBasename As String, ByVal sqlSentence As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous form carrying the same nine values; callback and asyncState are not
        ' serialized.
        Return Me.BeginInvoke("SetPropertySetLookupFieldParametersForMYSQL", New Object() {AuthenticationTicket, PropertySetName, FieldName, MYSQL_ServerName, MYSQL_PortNumber, MYSQL_UserName, MYSQL_Password, MYSQL_DataBasename, sqlSentence}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetPropertySetLookupFieldParametersForMYSQL(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must receive the IAsyncResult from BeginSetPropertySetLookupFieldParametersForMYSQL.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetPropertySetLookupFieldParametersForMYSQLAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal MYSQL_ServerName As String, ByVal MYSQL_PortNumber As String, ByVal MYSQL_UserName As String, ByVal MYSQL_Password As String, ByVal MYSQL_DataBasename As String, ByVal sqlSentence As String)
        ' Forwards to the state-taking overload with Nothing as userState.
        Me.SetPropertySetLookupFieldParametersForMYSQLAsync(AuthenticationTicket, PropertySetName, FieldName, MYSQL_ServerName, MYSQL_PortNumber, MYSQL_UserName, MYSQL_Password, MYSQL_DataBasename, sqlSentence, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPropertySetLookupFieldParametersForMYSQLAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal MYSQL_ServerName As String, ByVal MYSQL_PortNumber As String, ByVal MYSQL_UserName As String, ByVal MYSQL_Password As String, ByVal MYSQL_DataBasename As String, ByVal sqlSentence As String, ByVal userState As Object)
        ' Lazy creation of the completion delegate for the MySQL lookup setter.
        If (Me.SetPropertySetLookupFieldParametersForMYSQLOperationCompleted Is Nothing) Then
            Me.SetPropertySetLookupFieldParametersForMYSQLOperationCompleted = AddressOf Me.OnSetPropertySetLookupFieldParametersForMYSQLOperationCompleted
        End If
        ' Starts the request in the background; a duplicate non-Nothing userState among
        ' outstanding calls is rejected by the base class.
        Me.InvokeAsync("SetPropertySetLookupFieldParametersForMYSQL", New Object() {AuthenticationTicket, PropertySetName, FieldName, MYSQL_ServerName, MYSQL_PortNumber, MYSQL_UserName, MYSQL_Password, MYSQL_DataBasename, sqlSentence}, Me.SetPropertySetLookupFieldParametersForMYSQLOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetPropertySetLookupFieldParametersForMYSQLOperationCompleted(ByVal arg As Object)
        ' Nothing is raised, and the result is lost, when
        ' SetPropertySetLookupFieldParametersForMYSQLCompleted has no handler.
        If (Not (Me.SetPropertySetLookupFieldParametersForMYSQLCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw completion data to subscribers inside the MySQL-specific args type.
            RaiseEvent SetPropertySetLookupFieldParametersForMYSQLCompleted(Me, New SetPropertySetLookupFieldParametersForMYSQLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPropertySetLookupFieldParametersForSQLServer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetPropertySetLookupFieldParametersForSQLServer(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal SQLSERVER_ServerName As String, ByVal SQLSERVER_UserName As String, ByVal SQLSERVER_Password As String, ByVal SQLSERVER_DataBasename As String, ByVal sqlSentence As String) As System.Xml.XmlNode
        ' Eight values are sent. Unlike the MySQL variant, there is no separate port argument, so
        ' any server addressing must fit in SQLSERVER_ServerName.
        Dim results() As Object = Me.Invoke("SetPropertySetLookupFieldParametersForSQLServer", New Object() {AuthenticationTicket, PropertySetName, FieldName, SQLSERVER_ServerName, SQLSERVER_UserName, SQLSERVER_Password, SQLSERVER_DataBasename, sqlSentence})
        ' Same XmlNode conversion of the first reply value as the other synchronous calls.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetPropertySetLookupFieldParametersForSQLServer(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal SQLSERVER_ServerName As String, ByVal SQLSERVER_UserName As String, ByVal SQLSERVER_Password As String, ByVal SQLSERVER_DataBasename As String, ByVal sqlSentence As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of the SQL Server lookup setter, with the same eight values in order.
        Return Me.BeginInvoke("SetPropertySetLookupFieldParametersForSQLServer", New Object() {AuthenticationTicket, PropertySetName, FieldName, SQLSERVER_ServerName, SQLSERVER_UserName, SQLSERVER_Password, SQLSERVER_DataBasename, sqlSentence}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetPropertySetLookupFieldParametersForSQLServer(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes a BeginSetPropertySetLookupFieldParametersForSQLServer call and rethrows any
        ' fault from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetPropertySetLookupFieldParametersForSQLServerAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal SQLSERVER_ServerName As String, ByVal SQLSERVER_UserName As String, ByVal SQLSERVER_Password As String, ByVal SQLSERVER_DataBasename As String, ByVal sqlSentence As String)
        ' Stateless overload forwarding Nothing as userState.
        Me.SetPropertySetLookupFieldParametersForSQLServerAsync(AuthenticationTicket, PropertySetName, FieldName, SQLSERVER_ServerName, SQLSERVER_UserName, SQLSERVER_Password, SQLSERVER_DataBasename, sqlSentence, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPropertySetLookupFieldParametersForSQLServerAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal SQLSERVER_ServerName As String, ByVal SQLSERVER_UserName As String, ByVal SQLSERVER_Password As String, ByVal SQLSERVER_DataBasename As String, ByVal sqlSentence As String, ByVal userState As Object)
        ' Delegate cached once for all SQL Server lookup calls made through the Async methods.
        If (Me.SetPropertySetLookupFieldParametersForSQLServerOperationCompleted Is Nothing) Then
            Me.SetPropertySetLookupFieldParametersForSQLServerOperationCompleted = AddressOf Me.OnSetPropertySetLookupFieldParametersForSQLServerOperationCompleted
        End If
        ' The array order must stay in step with the synchronous method's parameters, or values
        ' are sent under the wrong element names.
        Me.InvokeAsync("SetPropertySetLookupFieldParametersForSQLServer", New Object() {AuthenticationTicket, PropertySetName, FieldName, SQLSERVER_ServerName, SQLSERVER_UserName, SQLSERVER_Password, SQLSERVER_DataBasename, sqlSentence}, Me.SetPropertySetLookupFieldParametersForSQLServerOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetPropertySetLookupFieldParametersForSQLServerOperationCompleted(ByVal arg As Object)
        ' Checks the VB backing field of SetPropertySetLookupFieldParametersForSQLServerCompleted,
        ' so without a handler the reply is discarded.
        If (Not (Me.SetPropertySetLookupFieldParametersForSQLServerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event with Results, Error, Cancelled and UserState; subscribers should
            ' check Error and Cancelled before reading results.
            RaiseEvent SetPropertySetLookupFieldParametersForSQLServerCompleted(Me, New SetPropertySetLookupFieldParametersForSQLServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
