' Client-side SOAP calls that manage property set definitions on a remote service: creating,
' updating and deleting a set, adding fields and field options, and pointing a field's lookup at a
' MySQL, SQL Server or Oracle query. Each operation comes in up to three styles, all of which
' funnel into the base protocol class: a blocking call through Invoke, a Begin/End pair over
' BeginInvoke and EndInvoke, and an event-based Async method through InvokeAsync. For the event
' style, each operation keeps one lazily created callback field, and that callback turns the base
' class's InvokeCompletedEventArgs into operation-specific args before raising the matching
' Completed event. Every blocking and End method hands back element 0 of the result array, cast to
' XmlNode. The argument arrays are positional, so their order must follow the web method's
' parameter list exactly.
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
    Public Function BeginCreatePropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke returns at once with an IAsyncResult. The name string must match the
        ' attributed proxy method for this operation, because that is where the base class reads
        ' the SOAP action and namespaces. The seven values are serialized in this order, for
        ' example AppliestoFolders in slot 4. The callback runs when the reply arrives, and
        ' asyncState is handed back through the IAsyncResult.
        Return Me.BeginInvoke("CreatePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreatePropertySetDefinition(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits for the call started by BeginCreatePropertySetDefinition to finish. Any
        ' SOAP fault or transport error surfaces here as an exception, so asyncResult must be the
        ' object that Begin call returned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 carries the web method's return value. A Nothing result stays Nothing, while a
        ' value of any other type would make CType throw InvalidCastException.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreatePropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String)
        ' This shorter overload forwards with a Nothing userState, so completion handlers see
        ' Nothing as UserState and cannot tell overlapping calls apart.
        Me.CreatePropertySetDefinitionAsync(AuthenticationTicket, PropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreatePropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String, ByVal userState As Object)
        ' The completion delegate is built on the first async call and stored in this field, so
        ' later calls reuse one SendOrPostCallback instead of allocating a new one each time.
        If (Me.CreatePropertySetDefinitionOperationCompleted Is Nothing) Then
            Me.CreatePropertySetDefinitionOperationCompleted = AddressOf Me.OnCreatePropertySetDefinitionOperationCompleted
        End If
        ' InvokeAsync returns immediately. When the call ends, the base class posts the stored
        ' callback, passing InvokeCompletedEventArgs that carry the results, any error, the
        ' cancelled flag and this userState.
        Me.InvokeAsync("CreatePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames}, Me.CreatePropertySetDefinitionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base class's untyped completion to the typed event. It is referenced only as the
    ''' callback stored above, so arg is the InvokeCompletedEventArgs built by InvokeAsync.
    ''' </summary>
    Private Sub OnCreatePropertySetDefinitionOperationCompleted(ByVal arg As Object)
        ' CreatePropertySetDefinitionCompletedEvent is the hidden delegate field Visual Basic
        ' creates behind the event. Checking it first skips the cast and the allocation of args
        ' when no handler is attached.
        If (Not (Me.CreatePropertySetDefinitionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied across as they are, so a failed
            ' call reaches handlers as an Error value and is not thrown on this path.
            RaiseEvent CreatePropertySetDefinitionCompleted(Me, New CreatePropertySetDefinitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdatePropertySetDefinition", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdatePropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal NewPropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String) As System.Xml.XmlNode
        ' Invoke blocks this thread until the response arrives and throws on a SOAP fault. The
        ' eight values map by position: PropertySetName at 1, NewPropertySetName at 2,
        ' PropertySetCaption at 3. Swapping the two names still compiles but sends each string
        ' under the other's element.
        Dim results() As Object = Me.Invoke("UpdatePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName, NewPropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames})
        ' The returned XmlNode is whatever fragment the service placed in its wrapped response.
        ' This method does not inspect it.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdatePropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal NewPropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same eight-slot array as the blocking form, with the three Boolean flags at indexes 4 to
        ' 6. Keeping both arrays in step matters, because a mismatch makes the two styles send
        ' different requests.
        Return Me.BeginInvoke("UpdatePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName, NewPropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdatePropertySetDefinition(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must receive the IAsyncResult from BeginUpdatePropertySetDefinition. Calling this before
        ' the operation finishes blocks until it does.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unwraps slot 0 exactly as the blocking call does, so both styles yield the same XmlNode
        ' for the same reply.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdatePropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal NewPropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String)
        ' Supplies Nothing as userState, so any UpdatePropertySetDefinitionCompleted handler
        ' receives Nothing in UserState.
        Me.UpdatePropertySetDefinitionAsync(AuthenticationTicket, PropertySetName, NewPropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdatePropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal NewPropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String, ByVal userState As Object)
        ' The callback field is set once and shared by every UpdatePropertySetDefinitionAsync call
        ' on this instance.
        If (Me.UpdatePropertySetDefinitionOperationCompleted Is Nothing) Then
            Me.UpdatePropertySetDefinitionOperationCompleted = AddressOf Me.OnUpdatePropertySetDefinitionOperationCompleted
        End If
        ' Sends the same eight values as the other update styles. Completion comes back through
        ' OnUpdatePropertySetDefinitionOperationCompleted, which raises the update event.
        Me.InvokeAsync("UpdatePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName, NewPropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames}, Me.UpdatePropertySetDefinitionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished update call and converts the generic args into
    ''' UpdatePropertySetDefinitionCompletedEventArgs.
    ''' </summary>
    Private Sub OnUpdatePropertySetDefinitionOperationCompleted(ByVal arg As Object)
        ' With no subscribers the method returns without touching arg, so the reply is dropped.
        If (Not (Me.UpdatePropertySetDefinitionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raise passes Me as sender, so one handler shared by several proxies can tell
            ' which instance finished.
            RaiseEvent UpdatePropertySetDefinitionCompleted(Me, New UpdatePropertySetDefinitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeletePropertySetDefinition", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeletePropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String) As System.Xml.XmlNode
        ' Only two values are sent, the ticket at 0 and the set name at 1. Whatever the service
        ' answers arrives as the XmlNode below, and faults are thrown by Invoke.
        Dim results() As Object = Me.Invoke("DeletePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeletePropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the two-value delete without blocking. callback and asyncState go to the base
        ' class and play no part in the SOAP body.
        Return Me.BeginInvoke("DeletePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeletePropertySetDefinition(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Pairs with BeginDeletePropertySetDefinition. An exception raised during the call is
        ' rethrown here rather than at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast to XmlNode matches the declared return type of the delete call.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeletePropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String)
        ' Forwards with Nothing as userState to the full overload below.
        Me.DeletePropertySetDefinitionAsync(AuthenticationTicket, PropertySetName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeletePropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal userState As Object)
        ' The delete callback is created lazily, like the other operations, and kept for reuse.
        If (Me.DeletePropertySetDefinitionOperationCompleted Is Nothing) Then
            Me.DeletePropertySetDefinitionOperationCompleted = AddressOf Me.OnDeletePropertySetDefinitionOperationCompleted
        End If
        ' Same two-slot array as the blocking delete. The stored callback is posted when the
        ' reply, an error or a cancellation arrives.
        Me.InvokeAsync("DeletePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName}, Me.DeletePropertySetDefinitionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises DeletePropertySetDefinitionCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnDeletePropertySetDefinitionOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeletePropertySetDefinitionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is whatever object the caller gave DeletePropertySetDefinitionAsync, or
            ' Nothing from the short overload.
            RaiseEvent DeletePropertySetDefinitionCompleted(Me, New DeletePropertySetDefinitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddPropertySetField", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddPropertySetField(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal FieldCaption As String, ByVal FieldType As String, ByVal FieldLength As Integer, ByVal isRequired As Boolean, ByVal ControlSize As Integer, ByVal ControlOrder As Integer, ByVal ControlType As String) As System.Xml.XmlNode
        ' The ten values map by position. For FieldLength 50, isRequired True, ControlSize 200 and
        ' ControlOrder 3, the array holds 50 at index 5, True at 6, 200 at 7 and 3 at 8. Because
        ' the two neighbouring Integer parameters ControlSize and ControlOrder can be swapped
        ' without a compile error, their order here must match the service.
        Dim results() As Object = Me.Invoke("AddPropertySetField", New Object() {AuthenticationTicket, PropertySetName, FieldName, FieldCaption, FieldType, FieldLength, isRequired, ControlSize, ControlOrder, ControlType})
        ' The XmlNode returned is the service's answer to adding the field. Nothing is parsed on
        ' this side.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAddPropertySetField(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal FieldCaption As String, ByVal FieldType As String, ByVal FieldLength As Integer, ByVal isRequired As Boolean, ByVal ControlSize As Integer, ByVal ControlOrder As Integer, ByVal ControlType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same ten-slot array as the blocking call, with ControlType last at index 9,
        ' then callback and asyncState go to BeginInvoke.
        Return Me.BeginInvoke("AddPropertySetField", New Object() {AuthenticationTicket, PropertySetName, FieldName, FieldCaption, FieldType, FieldLength, isRequired, ControlSize, ControlOrder, ControlType}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddPropertySetField(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the add-field call completes when it has not yet finished.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddPropertySetFieldAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal FieldCaption As String, ByVal FieldType As String, ByVal FieldLength As Integer, ByVal isRequired As Boolean, ByVal ControlSize As Integer, ByVal ControlOrder As Integer, ByVal ControlType As String)
        ' The short form passes Nothing as the eleventh argument, which becomes userState.
        Me.AddPropertySetFieldAsync(AuthenticationTicket, PropertySetName, FieldName, FieldCaption, FieldType, FieldLength, isRequired, ControlSize, ControlOrder, ControlType, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddPropertySetFieldAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal FieldCaption As String, ByVal FieldType As String, ByVal FieldLength As Integer, ByVal isRequired As Boolean, ByVal ControlSize As Integer, ByVal ControlOrder As Integer, ByVal ControlType As String, ByVal userState As Object)
        ' One callback field per operation keeps add-field completions separate from those of the
        ' other operations.
        If (Me.AddPropertySetFieldOperationCompleted Is Nothing) Then
            Me.AddPropertySetFieldOperationCompleted = AddressOf Me.OnAddPropertySetFieldOperationCompleted
        End If
        ' The ten values go out in the same order as in the blocking form. The base class reports
        ' completion through the stored callback.
        Me.InvokeAsync("AddPropertySetField", New Object() {AuthenticationTicket, PropertySetName, FieldName, FieldCaption, FieldType, FieldLength, isRequired, ControlSize, ControlOrder, ControlType}, Me.AddPropertySetFieldOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base class args into AddPropertySetFieldCompletedEventArgs for subscribers.
    ''' </summary>
    Private Sub OnAddPropertySetFieldOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddPropertySetFieldCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed through unchanged, so the typed args hold the same array the End
            ' method would read slot 0 from.
            RaiseEvent AddPropertySetFieldCompleted(Me, New AddPropertySetFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPropertySetLookupFieldParametersForMYSQL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetPropertySetLookupFieldParametersForMYSQL(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal MYSQL_ServerName As String, ByVal MYSQL_PortNumber As String, ByVal MYSQL_UserName As String, ByVal MYSQL_Password As String, ByVal MYSQL_DataBasename As String, ByVal sqlSentence As String) As System.Xml.XmlNode
        ' Nine values: server, port, user, password and database at indexes 3 to 7, then
        ' sqlSentence at 8. MYSQL_PortNumber is a String, so a port such as "3306" is forwarded as
        ' text with no numeric check here. The query text is sent as written.
        Dim results() As Object = Me.Invoke("SetPropertySetLookupFieldParametersForMYSQL", New Object() {AuthenticationTicket, PropertySetName, FieldName, MYSQL_ServerName, MYSQL_PortNumber, MYSQL_UserName, MYSQL_Password, MYSQL_DataBasename, sqlSentence})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetPropertySetLookupFieldParametersForMYSQL(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal MYSQL_ServerName As String, ByVal MYSQL_PortNumber As String, ByVal MYSQL_UserName As String, ByVal MYSQL_Password As String, ByVal MYSQL_DataBasename As String, ByVal sqlSentence As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Mirrors the blocking MySQL array slot for slot. The only additions are callback and
        ' asyncState, which stay on the client.
        Return Me.BeginInvoke("SetPropertySetLookupFieldParametersForMYSQL", New Object() {AuthenticationTicket, PropertySetName, FieldName, MYSQL_ServerName, MYSQL_PortNumber, MYSQL_UserName, MYSQL_Password, MYSQL_DataBasename, sqlSentence}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetPropertySetLookupFieldParametersForMYSQL(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Returns the MySQL lookup reply as an XmlNode, or throws the error the call ended with.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetPropertySetLookupFieldParametersForMYSQLAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal MYSQL_ServerName As String, ByVal MYSQL_PortNumber As String, ByVal MYSQL_UserName As String, ByVal MYSQL_Password As String, ByVal MYSQL_DataBasename As String, ByVal sqlSentence As String)
        ' Completes the argument list with Nothing for userState.
        Me.SetPropertySetLookupFieldParametersForMYSQLAsync(AuthenticationTicket, PropertySetName, FieldName, MYSQL_ServerName, MYSQL_PortNumber, MYSQL_UserName, MYSQL_Password, MYSQL_DataBasename, sqlSentence, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPropertySetLookupFieldParametersForMYSQLAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal MYSQL_ServerName As String, ByVal MYSQL_PortNumber As String, ByVal MYSQL_UserName As String, ByVal MYSQL_Password As String, ByVal MYSQL_DataBasename As String, ByVal sqlSentence As String, ByVal userState As Object)
        ' Lazily binds OnSetPropertySetLookupFieldParametersForMYSQLOperationCompleted once per
        ' proxy instance.
        If (Me.SetPropertySetLookupFieldParametersForMYSQLOperationCompleted Is Nothing) Then
            Me.SetPropertySetLookupFieldParametersForMYSQLOperationCompleted = AddressOf Me.OnSetPropertySetLookupFieldParametersForMYSQLOperationCompleted
        End If
        ' Starts the nine-value MySQL request. Completion arrives later through the stored
        ' callback.
        Me.InvokeAsync("SetPropertySetLookupFieldParametersForMYSQL", New Object() {AuthenticationTicket, PropertySetName, FieldName, MYSQL_ServerName, MYSQL_PortNumber, MYSQL_UserName, MYSQL_Password, MYSQL_DataBasename, sqlSentence}, Me.SetPropertySetLookupFieldParametersForMYSQLOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Only this operation's callback field points here, so arg always belongs to a MySQL lookup
    ''' call.
    ''' </summary>
    Private Sub OnSetPropertySetLookupFieldParametersForMYSQLOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetPropertySetLookupFieldParametersForMYSQLCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the MySQL-specific event with the error and cancelled state intact.
            RaiseEvent SetPropertySetLookupFieldParametersForMYSQLCompleted(Me, New SetPropertySetLookupFieldParametersForMYSQLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPropertySetLookupFieldParametersForSQLServer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetPropertySetLookupFieldParametersForSQLServer(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal SQLSERVER_ServerName As String, ByVal SQLSERVER_UserName As String, ByVal SQLSERVER_Password As String, ByVal SQLSERVER_DataBasename As String, ByVal sqlSentence As String) As System.Xml.XmlNode
        ' Eight values, one fewer than the MySQL form because there is no port parameter. Server,
        ' user, password and database fill indexes 3 to 6, and sqlSentence lands at 7.
        Dim results() As Object = Me.Invoke("SetPropertySetLookupFieldParametersForSQLServer", New Object() {AuthenticationTicket, PropertySetName, FieldName, SQLSERVER_ServerName, SQLSERVER_UserName, SQLSERVER_Password, SQLSERVER_DataBasename, sqlSentence})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetPropertySetLookupFieldParametersForSQLServer(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal SQLSERVER_ServerName As String, ByVal SQLSERVER_UserName As String, ByVal SQLSERVER_Password As String, ByVal SQLSERVER_DataBasename As String, ByVal sqlSentence As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same eight-slot SQL Server array. asyncState is kept only by the IAsyncResult and never
        ' sent.
        Return Me.BeginInvoke("SetPropertySetLookupFieldParametersForSQLServer", New Object() {AuthenticationTicket, PropertySetName, FieldName, SQLSERVER_ServerName, SQLSERVER_UserName, SQLSERVER_Password, SQLSERVER_DataBasename, sqlSentence}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetPropertySetLookupFieldParametersForSQLServer(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Ends the SQL Server lookup call and surfaces its fault, if any, as an exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetPropertySetLookupFieldParametersForSQLServerAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal SQLSERVER_ServerName As String, ByVal SQLSERVER_UserName As String, ByVal SQLSERVER_Password As String, ByVal SQLSERVER_DataBasename As String, ByVal sqlSentence As String)
        ' Passes Nothing as userState to the nine-parameter overload.
        Me.SetPropertySetLookupFieldParametersForSQLServerAsync(AuthenticationTicket, PropertySetName, FieldName, SQLSERVER_ServerName, SQLSERVER_UserName, SQLSERVER_Password, SQLSERVER_DataBasename, sqlSentence, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPropertySetLookupFieldParametersForSQLServerAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal SQLSERVER_ServerName As String, ByVal SQLSERVER_UserName As String, ByVal SQLSERVER_Password As String, ByVal SQLSERVER_DataBasename As String, ByVal sqlSentence As String, ByVal userState As Object)
        ' The SQL Server callback field is filled on first use and reused afterwards.
        If (Me.SetPropertySetLookupFieldParametersForSQLServerOperationCompleted Is Nothing) Then
            Me.SetPropertySetLookupFieldParametersForSQLServerOperationCompleted = AddressOf Me.OnSetPropertySetLookupFieldParametersForSQLServerOperationCompleted
        End If
        ' Starts the eight-value request without blocking. The reply comes back through the SQL
        ' Server completion method.
        Me.InvokeAsync("SetPropertySetLookupFieldParametersForSQLServer", New Object() {AuthenticationTicket, PropertySetName, FieldName, SQLSERVER_ServerName, SQLSERVER_UserName, SQLSERVER_Password, SQLSERVER_DataBasename, sqlSentence}, Me.SetPropertySetLookupFieldParametersForSQLServerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the completion for the SQL Server lookup into its typed event args.
    ''' </summary>
    Private Sub OnSetPropertySetLookupFieldParametersForSQLServerOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetPropertySetLookupFieldParametersForSQLServerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the raw Results array wrapped in
            ' SetPropertySetLookupFieldParametersForSQLServerCompletedEventArgs.
            RaiseEvent SetPropertySetLookupFieldParametersForSQLServerCompleted(Me, New SetPropertySetLookupFieldParametersForSQLServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPropertySetLookupFieldParametersForORACLE", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetPropertySetLookupFieldParametersForORACLE(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal ORACLE_ServiceName As String, ByVal ORACLE_UserName As String, ByVal ORACLE_Password As String, ByVal sqlSentence As String) As System.Xml.XmlNode
        ' Seven values: a service name takes the place of separate server and database names, so
        ' sqlSentence sits at index 6, versus 7 for SQL Server and 8 for MySQL.
        Dim results() As Object = Me.Invoke("SetPropertySetLookupFieldParametersForORACLE", New Object() {AuthenticationTicket, PropertySetName, FieldName, ORACLE_ServiceName, ORACLE_UserName, ORACLE_Password, sqlSentence})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetPropertySetLookupFieldParametersForORACLE(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal ORACLE_ServiceName As String, ByVal ORACLE_UserName As String, ByVal ORACLE_Password As String, ByVal sqlSentence As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same seven-slot Oracle array as the blocking call, followed by the callback and state.
        Return Me.BeginInvoke("SetPropertySetLookupFieldParametersForORACLE", New Object() {AuthenticationTicket, PropertySetName, FieldName, ORACLE_ServiceName, ORACLE_UserName, ORACLE_Password, sqlSentence}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetPropertySetLookupFieldParametersForORACLE(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must be given the IAsyncResult from BeginSetPropertySetLookupFieldParametersForORACLE.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetPropertySetLookupFieldParametersForORACLEAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal ORACLE_ServiceName As String, ByVal ORACLE_UserName As String, ByVal ORACLE_Password As String, ByVal sqlSentence As String)
        ' Short overload that sends Nothing as userState.
        Me.SetPropertySetLookupFieldParametersForORACLEAsync(AuthenticationTicket, PropertySetName, FieldName, ORACLE_ServiceName, ORACLE_UserName, ORACLE_Password, sqlSentence, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPropertySetLookupFieldParametersForORACLEAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal ORACLE_ServiceName As String, ByVal ORACLE_UserName As String, ByVal ORACLE_Password As String, ByVal sqlSentence As String, ByVal userState As Object)
        ' Creates the Oracle completion delegate once and keeps it in its own field.
        If (Me.SetPropertySetLookupFieldParametersForORACLEOperationCompleted Is Nothing) Then
            Me.SetPropertySetLookupFieldParametersForORACLEOperationCompleted = AddressOf Me.OnSetPropertySetLookupFieldParametersForORACLEOperationCompleted
        End If
        ' Starts the seven-value Oracle request. Its outcome is delivered by
        ' OnSetPropertySetLookupFieldParametersForORACLEOperationCompleted.
        Me.InvokeAsync("SetPropertySetLookupFieldParametersForORACLE", New Object() {AuthenticationTicket, PropertySetName, FieldName, ORACLE_ServiceName, ORACLE_UserName, ORACLE_Password, sqlSentence}, Me.SetPropertySetLookupFieldParametersForORACLEOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the Oracle lookup call ends, whether it succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnSetPropertySetLookupFieldParametersForORACLEOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetPropertySetLookupFieldParametersForORACLECompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event carries the same four pieces of completion state as every other operation
            ' here.
            RaiseEvent SetPropertySetLookupFieldParametersForORACLECompleted(Me, New SetPropertySetLookupFieldParametersForORACLECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddPropertySetFieldOption", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddPropertySetFieldOption(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String) As System.Xml.XmlNode
        ' Four values, with OptionValue last at index 3. Invoke blocks until the reply arrives and
        ' throws if the service returns a fault.
        Dim results() As Object = Me.Invoke("AddPropertySetFieldOption", New Object() {AuthenticationTicket, PropertySetName, FieldName, OptionValue})
        ' The added option's outcome comes back as the XmlNode in slot 0, unchanged.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
End Class
