Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPropertySetLookupFieldParametersForORACLE", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetPropertySetLookupFieldParametersForORACLE(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal ORACLE_ServiceName As String, ByVal ORACLE_UserName As String, ByVal ORACLE_Password As String, ByVal sqlSentence As String) As System.Xml.XmlNode
        ' Invoke finds the SOAP settings through the method named by this string, so the
        ' string must match this method's name. The array must list values in parameter order,
        ' because Invoke maps them by position onto the request elements.
        Dim results() As Object = Me.Invoke("SetPropertySetLookupFieldParametersForORACLE", New Object() {AuthenticationTicket, PropertySetName, FieldName, ORACLE_ServiceName, ORACLE_UserName, ORACLE_Password, sqlSentence})
        ' results(0) holds the return value. A SOAP fault makes Invoke throw a SoapException
        ' before this line, so a returned node only means the service answered without a
        ' fault.
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginSetPropertySetLookupFieldParametersForORACLE(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal ORACLE_ServiceName As String, ByVal ORACLE_UserName As String, ByVal ORACLE_Password As String, ByVal sqlSentence As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback runs on a thread-pool thread, not on the caller's thread. Every Begin
        ' call must be paired with the matching End call.
        Return Me.BeginInvoke("SetPropertySetLookupFieldParametersForORACLE", New Object() {AuthenticationTicket, PropertySetName, FieldName, ORACLE_ServiceName, ORACLE_UserName, ORACLE_Password, sqlSentence}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndSetPropertySetLookupFieldParametersForORACLE(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits until the call finishes and rethrows any failure from it, so errors
        ' surface here rather than in Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' When the reply carries no value, results(0) is Nothing and CType returns Nothing instead
        ' of throwing, so callers of this End form must handle a Nothing node as well as
        ' exceptions.
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub SetPropertySetLookupFieldParametersForORACLEAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal ORACLE_ServiceName As String, ByVal ORACLE_UserName As String, ByVal ORACLE_Password As String, ByVal sqlSentence As String)
        ' This overload passes Nothing as userState. The library allows one pending call per
        ' state object, so a second call through this overload before the first completes is
        ' rejected.
        Me.SetPropertySetLookupFieldParametersForORACLEAsync(AuthenticationTicket, PropertySetName, FieldName, ORACLE_ServiceName, ORACLE_UserName, ORACLE_Password, sqlSentence, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SetPropertySetLookupFieldParametersForORACLEAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal ORACLE_ServiceName As String, ByVal ORACLE_UserName As String, ByVal ORACLE_Password As String, ByVal sqlSentence As String, ByVal userState As Object)
        ' The delegate is built on first use only, so repeated calls don't allocate a new one
        ' each time.
        If (Me.SetPropertySetLookupFieldParametersForORACLEOperationCompleted Is Nothing) Then
            ' No lock guards this check and store. If two threads start calls together, both may
            ' store a delegate, but each one points at the same handler on this instance, so
            ' completions still reach one method.
            Me.SetPropertySetLookupFieldParametersForORACLEOperationCompleted = AddressOf Me.OnSetPropertySetLookupFieldParametersForORACLEOperationCompleted
        End If
        ' InvokeAsync captures the current synchronization context. Under Windows Forms, the
        ' completed event is therefore raised on the UI thread that started the call.
        Me.InvokeAsync("SetPropertySetLookupFieldParametersForORACLE", New Object() {AuthenticationTicket, PropertySetName, FieldName, ORACLE_ServiceName, ORACLE_UserName, ORACLE_Password, sqlSentence}, Me.SetPropertySetLookupFieldParametersForORACLEOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' InvokeAsync is handed this method for each event-based ORACLE lookup call. The base class
    ''' calls it once when that call ends, whether the call succeeded, faulted or was cancelled, and
    ''' it runs on the context captured when the call started.
    ''' </summary>
    Private Sub OnSetPropertySetLookupFieldParametersForORACLEOperationCompleted(ByVal arg As Object)
        ' The event's backing delegate is Nothing when no handler is attached. In that case no
        ' args are built and the result is dropped.
        If (Not (Me.SetPropertySetLookupFieldParametersForORACLECompletedEvent) Is Nothing) Then
            ' arg is the InvokeCompletedEventArgs that the base class hands to the completion
            ' callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged. Reading Result
            ' on the new args throws when Error is set or the call was cancelled.
            RaiseEvent SetPropertySetLookupFieldParametersForORACLECompleted(Me, New SetPropertySetLookupFieldParametersForORACLECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddPropertySetFieldOption", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddPropertySetFieldOption(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String) As System.Xml.XmlNode
        ' The order is ticket, property set, field, then option value. Swapping two of these
        ' strings still compiles but fills the wrong request elements.
        Dim results() As Object = Me.Invoke("AddPropertySetFieldOption", New Object() {AuthenticationTicket, PropertySetName, FieldName, OptionValue})
        ' Only a SOAP fault or a transport failure surfaces as an exception, thrown out of Invoke
        ' above. A reply with no value reaches this line and comes back as Nothing.
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginAddPropertySetFieldOption(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The arguments go in the same order as in the synchronous form.
        Return Me.BeginInvoke("AddPropertySetFieldOption", New Object() {AuthenticationTicket, PropertySetName, FieldName, OptionValue}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndAddPropertySetFieldOption(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Faults from the call are rethrown here, not in BeginAddPropertySetFieldOption.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Pass the IAsyncResult returned by BeginAddPropertySetFieldOption. Element 0 of the
        ' finished call's results is cast the same way as in the synchronous form.
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub AddPropertySetFieldOptionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String)
        ' Nothing as userState allows only one pending call at a time through this overload.
        Me.AddPropertySetFieldOptionAsync(AuthenticationTicket, PropertySetName, FieldName, OptionValue, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub AddPropertySetFieldOptionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String, ByVal userState As Object)
        ' The Add operation keeps its own delegate field, which stays Nothing until the first
        ' event-based AddPropertySetFieldOption call on this client.
        If (Me.AddPropertySetFieldOptionOperationCompleted Is Nothing) Then
            ' AddressOf binds to Me, so completions route to this client's handler and raise this
            ' client's event, never another srv instance's.
            Me.AddPropertySetFieldOptionOperationCompleted = AddressOf Me.OnAddPropertySetFieldOptionOperationCompleted
        End If
        ' The completed event fires only if a handler was attached before the call finishes.
        Me.InvokeAsync("AddPropertySetFieldOption", New Object() {AuthenticationTicket, PropertySetName, FieldName, OptionValue}, Me.AddPropertySetFieldOptionOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Only the event-based form ends here, because InvokeAsync is the only call handed this
    ''' delegate. The synchronous and Begin/End forms report through return values and exceptions
    ''' instead.
    ''' </summary>
    Private Sub OnAddPropertySetFieldOptionOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome of the call is discarded.
        If (Not (Me.AddPropertySetFieldOptionCompletedEvent) Is Nothing) Then
            ' The direct cast relies on the base class passing InvokeCompletedEventArgs for each
            ' InvokeAsync completion. Anything else would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is Me, so a handler can cast sender back to srv and start the next call
            ' on the same client, which reuses that client's Url and credentials.
            RaiseEvent AddPropertySetFieldOptionCompleted(Me, New AddPropertySetFieldOptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeletePropertySetFieldOption", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeletePropertySetFieldOption(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String) As System.Xml.XmlNode
        ' The parameter list is the same as AddPropertySetFieldOption. Only the method name
        ' string differs, and that string decides which service operation runs.
        Dim results() As Object = Me.Invoke("DeletePropertySetFieldOption", New Object() {AuthenticationTicket, PropertySetName, FieldName, OptionValue})
        ' The reply node is returned without inspection. Whether the option was actually removed
        ' can only be learned from its content or from a fault thrown by Invoke.
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginDeletePropertySetFieldOption(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The order matches the synchronous form: ticket, property set, field, option value.
        Return Me.BeginInvoke("DeletePropertySetFieldOption", New Object() {AuthenticationTicket, PropertySetName, FieldName, OptionValue}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndDeletePropertySetFieldOption(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' If the call has not finished, EndInvoke blocks the calling thread until it does, so
        ' calling this straight after Begin gives up the asynchrony.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A reply with no value comes back as Nothing here too, not as an exception.
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub DeletePropertySetFieldOptionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String)
        ' Nothing as userState allows only one pending call at a time through this overload.
        Me.DeletePropertySetFieldOptionAsync(AuthenticationTicket, PropertySetName, FieldName, OptionValue, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub DeletePropertySetFieldOptionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String, ByVal userState As Object)
        ' Deletions keep a delegate field separate from the Add one, so each operation routes to
        ' its own completion method and raises its own event.
        If (Me.DeletePropertySetFieldOptionOperationCompleted Is Nothing) Then
            ' Once stored, this delegate serves every later DeletePropertySetFieldOptionAsync call
            ' on this client, including calls with different userState values.
            Me.DeletePropertySetFieldOptionOperationCompleted = AddressOf Me.OnDeletePropertySetFieldOptionOperationCompleted
        End If
        ' The shared completion delegate is passed, so all DeletePropertySetFieldOption calls
        ' report through the same event.
        Me.InvokeAsync("DeletePropertySetFieldOption", New Object() {AuthenticationTicket, PropertySetName, FieldName, OptionValue}, Me.DeletePropertySetFieldOptionOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' This is reached once per event-based delete-option call, on the context that was captured
    ''' when that call started.
    ''' </summary>
    Private Sub OnDeletePropertySetFieldOptionOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome of the call is discarded.
        If (Not (Me.DeletePropertySetFieldOptionCompletedEvent) Is Nothing) Then
            ' The arg carries the finished call's Results, Error, Cancelled and UserState, and all
            ' four are handed on unchanged to the typed args below.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new args object is built for each completion, so handlers of different calls never
            ' share one. UserState tells them which call finished.
            RaiseEvent DeletePropertySetFieldOptionCompleted(Me, New DeletePropertySetFieldOptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeletePropertySetField", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeletePropertySetField(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String) As System.Xml.XmlNode
        ' The whole field is named here, so there is no option value. The array order must
        ' stay ticket, property set, field.
        Dim results() As Object = Me.Invoke("DeletePropertySetField", New Object() {AuthenticationTicket, PropertySetName, FieldName})
        ' As with the option operations, an empty reply gives Nothing, while faults and transport
        ' errors are thrown from Invoke above.
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginDeletePropertySetField(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The order matches the synchronous form.
        Return Me.BeginInvoke("DeletePropertySetField", New Object() {AuthenticationTicket, PropertySetName, FieldName}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndDeletePropertySetField(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Faults from the call are rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' This unwraps the reply the same way as the synchronous DeletePropertySetField: element 0
        ' of the results, cast to XmlNode, or Nothing if the reply has no value.
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub DeletePropertySetFieldAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String)
        ' Nothing as userState allows only one pending call at a time through this overload.
        Me.DeletePropertySetFieldAsync(AuthenticationTicket, PropertySetName, FieldName, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub DeletePropertySetFieldAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal userState As Object)
        ' The field-delete operation has its own delegate field, so its completions never raise
        ' the option events.
        If (Me.DeletePropertySetFieldOperationCompleted Is Nothing) Then
            ' The delegate is built once per client, and later DeletePropertySetFieldAsync calls
            ' pass this same delegate to InvokeAsync.
            Me.DeletePropertySetFieldOperationCompleted = AddressOf Me.OnDeletePropertySetFieldOperationCompleted
        End If
        ' The completed event is raised on the context captured when this call was made.
        Me.InvokeAsync("DeletePropertySetField", New Object() {AuthenticationTicket, PropertySetName, FieldName}, Me.DeletePropertySetFieldOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' This is reached once per event-based DeletePropertySetField call, when the call succeeds,
    ''' faults or is cancelled.
    ''' </summary>
    Private Sub OnDeletePropertySetFieldOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome of the call is discarded.
        If (Not (Me.DeletePropertySetFieldCompletedEvent) Is Nothing) Then
            ' The arg is unwrapped the same way as for the option operations, and its four values
            ' go straight into the typed args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' RaiseEvent is synchronous, so this method returns only after every attached handler
            ' has run. The handlers receive this srv as sender.
            RaiseEvent DeletePropertySetFieldCompleted(Me, New DeletePropertySetFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentTypes(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' The ticket is the only argument. The returned node is whatever the service sends
        ' back for this ticket.
        Dim results() As Object = Me.Invoke("GetDocumentTypes", New Object() {AuthenticationTicket})
        ' The ticket is the only input, so the content of the returned node comes entirely from
        ' the service's reply for that ticket. An empty reply gives Nothing.
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginGetDocumentTypes(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback runs on a thread-pool thread. EndGetDocumentTypes must be called with
        ' the same IAsyncResult.
        Return Me.BeginInvoke("GetDocumentTypes", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndGetDocumentTypes(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Faults from the call are rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndGetDocumentTypes may be called inside the callback passed to Begin. By then the call
        ' has finished, so EndInvoke returns without waiting.
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub GetDocumentTypesAsync(ByVal AuthenticationTicket As String)
        ' Nothing as userState allows only one pending call at a time through this overload.
        Me.GetDocumentTypesAsync(AuthenticationTicket, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetDocumentTypesAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' GetDocumentTypes keeps its own delegate field, which stays Nothing until the first
        ' event-based call on this client.
        If (Me.GetDocumentTypesOperationCompleted Is Nothing) Then
            ' The handler is bound to this instance, so completions raise
            ' GetDocumentTypesCompleted on this client only.
            Me.GetDocumentTypesOperationCompleted = AddressOf Me.OnGetDocumentTypesOperationCompleted
        End If
        ' The completed event is raised on the context captured when this call was made.
        Me.InvokeAsync("GetDocumentTypes", New Object() {AuthenticationTicket}, Me.GetDocumentTypesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' This is reached once per event-based GetDocumentTypes call, on the context captured when
    ''' that call started.
    ''' </summary>
    Private Sub OnGetDocumentTypesOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome of the call is discarded.
        If (Not (Me.GetDocumentTypesCompletedEvent) Is Nothing) Then
            ' The library's args are unwrapped so that their values can be repackaged in the
            ' operation's own args type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Attached handlers run one after another before RaiseEvent returns, and an exception
            ' thrown by a handler propagates out of this method.
            RaiseEvent GetDocumentTypesCompleted(Me, New GetDocumentTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' This cancels only the pending event-based call started with this same userState.
        ' That call then completes with Cancelled set, and its Result throws.
        MyBase.CancelAsync(userState)
    End Sub

    ''' <summary>
    ''' Returns True only for a non-empty absolute url whose host equals localhost in any letter
    ''' case and whose port is 1024 or higher. For example, localhost with port 8080 gives True
    ''' because 8080 is at least 1024. Localhost on the default HTTP port gives False because Uri
    ''' reports port 80. Any other host name gives False whatever the port, including a loopback
    ''' host written as a numeric IP.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' OrElse stops at the first true test, so the String.Empty comparison never runs when url
        ' is Nothing.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            ' Nothing returns False here before a Uri is built, because the Uri constructor
            ' throws on it.
            Return false
        End If
        ' A relative or malformed url throws UriFormatException here instead of returning
        ' False.
        Dim wsUri As System.Uri = New System.Uri(url)
        ' Both conditions must hold: a port below 1024 on localhost returns False.
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            ' This is reached only when both tests pass, for example localhost with port 8080.
            Return true
        End If
        ' Any other host, or a port from 0 to 1023, ends here. A scheme with no default port and
        ' no explicit port reports -1, which also lands here.
        Return false
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ServerInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' This holds the array passed to the constructor. The reference is stored as given, so the
    ''' args share that array with whoever built them.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend means only code in this assembly can build these args.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor keeps exception, cancelled and userState as Error, Cancelled and
        ' UserState. These are the values RaiseExceptionIfNecessary checks before Result reads
        ' anything.
        MyBase.New(exception, cancelled, userState)
        ' The results field is set once here and never reassigned, so every read of Result indexes
        ' this same array.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws before results is touched when the call failed or was cancelled.
            ' Callers should check Error and Cancelled before reading Result.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is the service's return value. CType throws InvalidCastException if that
            ' element is not an XmlNode.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAddInInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' As in ServerInfoCompletedEventArgs, this array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The four parameters come in the order srv passes them from InvokeCompletedEventArgs:
    ''' Results, Error, Cancelled, UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' When exception is not Nothing, Result later throws a TargetInvocationException with it
        ' as the inner exception. When only cancelled is True, Result throws
        ' InvalidOperationException instead.
        MyBase.New(exception, cancelled, userState)
        ' A Nothing array is accepted here. Result would then throw NullReferenceException, but
        ' only for a call that had no error and was not cancelled.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is the service's return value.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAddInPartCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference, as in the other args classes.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The args are built the same way as the other args classes, and only the Result type differs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the error, the cancel flag and the user state, and these three
        ' gate every read of Result.
        MyBase.New(exception, cancelled, userState)
        ' Result hands out the stored Byte array itself, not a copy, so a caller that changes its
        ' bytes changes what later reads of Result return.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Byte()
        Get
            ' The same check runs first: Error or Cancelled makes this throw.
            Me.RaiseExceptionIfNecessary
            ' This Result is raw bytes rather than an XmlNode. CType throws if element 0 is
            ' not a Byte array.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class LogOutCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Instances exist only after a call has finished, so Error, Cancelled and UserState are fixed
    ''' from construction on.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs offers no way to change Error or Cancelled after this call.
        MyBase.New(exception, cancelled, userState)
        ' The array is kept as passed, without a length check, and Result assumes that index 0
        ' exists.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' Each read indexes the array again rather than caching, so repeated reads give the
            ' same XmlNode object unless the holder of the shared array replaces element 0.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateTicketforUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The userState value passes through unchanged, which lets a handler match this result to the
    ''' call it started.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A call that both failed and was cancelled reports the error, because
        ' RaiseExceptionIfNecessary checks Error before Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Storing the reference makes construction cheap, since no elements are copied whatever
        ' the array's length.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' If element 0 is Nothing, CType yields Nothing, so a successful call can still give a
            ' Nothing Result.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AuthenticateUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Handlers get instances of this class already filled in, and there is no public way to build
    ''' or alter one.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The values exception, cancelled and userState go to the base class first, before results
        ' is stored.
        MyBase.New(exception, cancelled, userState)
        ' After this line the args are complete, and nothing else in the class writes to results.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' This is reached only after RaiseExceptionIfNecessary returned, so the call neither
            ' failed nor was cancelled. A Nothing element still gives a Nothing node.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class isValidTicketCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' As in the other args classes, the one reply value sits in element 0 of results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A True cancelled value makes Result throw InvalidOperationException, unless an error is
        ' also set, in which case the error wins.
        MyBase.New(exception, cancelled, userState)
        ' This class only ever reads element 0 of the array.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' Result is an XmlNode, so the caller has to read the answer out of the node's
            ' content.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UserExistsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The constructor takes the raw results array rather than a single value, so the indexing
    ''' stays inside Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Any elements beyond index 0 are kept but never read.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' CType throws InvalidCastException if element 0 holds something other than an
            ' XmlNode. The check on the line above does not cover that case.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateFolderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Result is the only member this class adds to AsyncCompletedEventArgs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' Reading Result again on a failed call throws again, because the first throw does not
            ' clear the error.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteFolderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The layout matches the other args classes: a results array plus the base completion state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' On success this returns element 0. A handler that only needs to know the call
            ' finished can check Error and never read Result.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteDocumentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Whatever the builder passes as userState is what UserState later returns, so concurrent
    ''' calls can be told apart by it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' The check throws before any indexing, so a failed call with a Nothing results array
            ' raises the call's own error rather than NullReferenceException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteDocumentVersionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The constructor takes the same four values as every args class here, in the same order.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' Result is typed XmlNode, so a caller needs no cast but must still test for Nothing.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSubscribersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Each instance holds the reply of one finished call and is not reused for another.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' Handlers read Result only when Error is Nothing and Cancelled is False, or else
            ' catch the exception it throws.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddUserToFolderSubscribersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The reply travels as the first element of results, while the exception, cancel flag and
    ''' state record how the call ended.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' The cast applies to the element, not the array, so an empty array throws
            ' IndexOutOfRangeException here even on success.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddUserToDocumentSubscribersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Of the four completion values, the base class keeps three and this class keeps the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' Result has no setter, so handlers cannot replace the reply that other handlers see
            ' through it.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RemoveUserFromFolderSubscribersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Like the other args types, this exposes the base class's Error, Cancelled and UserState
    ''' alongside Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' The XmlNode returned is the stored object itself, so changes one handler makes to it
            ' are seen by later handlers that read Result on the same args.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RemoveUserFromDocumentSubscribersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The results field is private, so Result is the only way handlers reach the reply.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' A failed call never reaches this line, because RaiseExceptionIfNecessary throws
            ' first.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FolderExistsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Nothing here checks results, so an element of the wrong type surfaces only when Result is
    ''' read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            ' A successful call with an empty reply gives Nothing here, and that is not a failure
            ' signal, since failures throw instead.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSubFoldersCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The count arrives as an XML node, so callers parse it from the node.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Each instance carries a single reply node in results(0).
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws on failure or cancellation before results is read.
            Me.RaiseExceptionIfNecessary
            ' A Nothing node can come back on success, so a caller must test for Nothing before
            ' reading the node's content.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetParentFolderIDsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result reads element 0 only after the base class has confirmed success.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is stored before the args reach any handler, so Result never sees a Nothing
        ' field on a fully built instance unless Nothing was passed.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws on failure or cancellation before results is read.
            Me.RaiseExceptionIfNecessary
            ' The args hand out the node whole, and any splitting of its content is left to the
            ' caller.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetFolderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result reads element 0 only after the base class has confirmed success.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor does no work beyond storing its four arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws on failure or cancellation before results is read.
            Me.RaiseExceptionIfNecessary
            ' CType does no conversion here: an XmlNode element is returned as the same reference.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDocumentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result reads element 0 only after the base class has confirmed success.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array reference is shared with the builder, so changes it makes to element 0 show up
        ' in Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws on failure or cancellation before results is read.
            Me.RaiseExceptionIfNecessary
            ' This throws InvalidCastException for an element that is not an XmlNode, after the
            ' error and cancel checks have passed.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDocumentVersionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result reads element 0 only after the base class has confirmed success.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor takes the same four values as its siblings, and the base class keeps the
    ''' completion state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws on failure or cancellation before results is read.
            Me.RaiseExceptionIfNecessary
            ' Element 0 is the only value read, even if the array holds more.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

''' <summary>
''' The e parameter is the plain AsyncCompletedEventArgs with no typed Result, so handlers can only
''' check Error, Cancelled and UserState for this operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub MaintenanceBeatCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Reading e.Result gives the reply XmlNode, but it throws first if e.Error is set or e.Cancelled
''' is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ServerInfoCompletedEventHandler(ByVal sender As Object, ByVal e As ServerInfoCompletedEventArgs)

''' <summary>
''' Handlers with this signature get sender as Object and must cast it to reach the client that
''' raised the event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetAddInInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetAddInInfoCompletedEventArgs)

''' <summary>
''' Here e.Result is a Byte array, unlike the other args classes declared here, whose Result is an
''' XmlNode.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetAddInPartCompletedEventHandler(ByVal sender As Object, ByVal e As GetAddInPartCompletedEventArgs)

''' <summary>
''' The e.UserState value is whatever the caller passed when starting the call, which lets one
''' handler tell concurrent calls apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub LogOutCompletedEventHandler(ByVal sender As Object, ByVal e As LogOutCompletedEventArgs)

''' <summary>
''' A handler should test e.Error before reading e.Result, because Result rethrows the failure
''' wrapped in TargetInvocationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub CreateTicketforUserCompletedEventHandler(ByVal sender As Object, ByVal e As CreateTicketforUserCompletedEventArgs)

''' <summary>
''' The e.Cancelled flag is True for a cancelled call, and reading e.Result then throws
''' InvalidOperationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub AuthenticateUserCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateUserCompletedEventArgs)

''' <summary>
''' Because e.Result is an XmlNode, the handler has to read the answer out of the node's content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub isValidTicketCompletedEventHandler(ByVal sender As Object, ByVal e As isValidTicketCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UserExistsCompletedEventHandler(ByVal sender As Object, ByVal e As UserExistsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub CreateFolderCompletedEventHandler(ByVal sender As Object, ByVal e As CreateFolderCompletedEventArgs)

''' <summary>
''' A handler of this type can safely read e.Error and e.UserState whatever the outcome, because
''' only e.Result throws.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DeleteFolderCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteFolderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DeleteDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteDocumentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DeleteDocumentVersionCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteDocumentVersionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetSubscribersCompletedEventHandler(ByVal sender As Object, ByVal e As GetSubscribersCompletedEventArgs)

''' <summary>
''' Only the handlers attached when the event is raised are run.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub AddUserToFolderSubscribersCompletedEventHandler(ByVal sender As Object, ByVal e As AddUserToFolderSubscribersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub AddUserToDocumentSubscribersCompletedEventHandler(ByVal sender As Object, ByVal e As AddUserToDocumentSubscribersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub RemoveUserFromFolderSubscribersCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveUserFromFolderSubscribersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub RemoveUserFromDocumentSubscribersCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveUserFromDocumentSubscribersCompletedEventArgs)

''' <summary>
''' A successful call can still give a Nothing e.Result when the reply has no value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub FolderExistsCompletedEventHandler(ByVal sender As Object, ByVal e As FolderExistsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetSubFoldersCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetSubFoldersCountCompletedEventArgs)

''' <summary>
''' The e.Result node holds the whole reply, and the handler is left to split it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetParentFolderIDsCompletedEventHandler(ByVal sender As Object, ByVal e As GetParentFolderIDsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetFolderCompletedEventHandler(ByVal sender As Object, ByVal e As GetFolderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDocumentVersionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentVersionsCompletedEventArgs)

''' <summary>
''' The e parameter is this operation's own args type, so a handler reads its members without
''' casting.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDocumentAbstractCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentAbstractCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDocumentTextOnlyContentCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentTextOnlyContentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetVersionTextOnlyContentCompletedEventHandler(ByVal sender As Object, ByVal e As GetVersionTextOnlyContentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SetDocumentTextOnlyContentCompletedEventHandler(ByVal sender As Object, ByVal e As SetDocumentTextOnlyContentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SetVersionTextOnlyContentCompletedEventHandler(ByVal sender As Object, ByVal e As SetVersionTextOnlyContentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDocumentCommentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentCommentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub AssociationTypesCompletedEventHandler(ByVal sender As Object, ByVal e As AssociationTypesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub AssociateDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As AssociateDocumentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub RemoveAssociationCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveAssociationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub AssociatedDocumentsCompletedEventHandler(ByVal sender As Object, ByVal e As AssociatedDocumentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub AddDocumentCommentCompletedEventHandler(ByVal sender As Object, ByVal e As AddDocumentCommentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DeleteDocumentCommentCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteDocumentCommentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDocumentViewLogCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentViewLogCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDocumentReadLogHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentReadLogHistoryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDocumentKeywordsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentKeywordsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetPropertySetsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPropertySetsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub AddPropertySetRowCompletedEventHandler(ByVal sender As Object, ByVal e As AddPropertySetRowCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UpdatePropertySetRowCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePropertySetRowCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DeletePropertySetRowCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePropertySetRowCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetOwnerCompletedEventHandler(ByVal sender As Object, ByVal e As GetOwnerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SetOwnerCompletedEventHandler(ByVal sender As Object, ByVal e As SetOwnerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetFolderRulesCompletedEventHandler(ByVal sender As Object, ByVal e As GetFolderRulesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SetFolderRulesCompletedEventHandler(ByVal sender As Object, ByVal e As SetFolderRulesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UpdateFolderPropertiesCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateFolderPropertiesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UpdateDocumentPropertiesCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDocumentPropertiesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UpdateDocumentProperties1CompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDocumentProperties1CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UpdateDocumentTypeCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDocumentTypeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SubmitDocumentToFlowCompletedEventHandler(ByVal sender As Object, ByVal e As SubmitDocumentToFlowCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SetDocumentCompletionStatusCompletedEventHandler(ByVal sender As Object, ByVal e As SetDocumentCompletionStatusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SetDocumentImportanceCompletedEventHandler(ByVal sender As Object, ByVal e As SetDocumentImportanceCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SetDocumentRetentionCompletedEventHandler(ByVal sender As Object, ByVal e As SetDocumentRetentionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UpdateDocumentKeywordsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDocumentKeywordsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetAccessListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccessListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetAccessListHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccessListHistoryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SetAccessListCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccessListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ApplyInheritedAccessListCompletedEventHandler(ByVal sender As Object, ByVal e As ApplyInheritedAccessListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DocumentExistsCompletedEventHandler(ByVal sender As Object, ByVal e As DocumentExistsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDocumentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetSubscriptionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSubscriptionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetFavoritesCompletedEventHandler(ByVal sender As Object, ByVal e As GetFavoritesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetMyDocumentsAndFoldersCompletedEventHandler(ByVal sender As Object, ByVal e As GetMyDocumentsAndFoldersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetCheckedoutDocumentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCheckedoutDocumentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetRecentDocumentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetRecentDocumentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDownloadQueCompletedEventHandler(ByVal sender As Object, ByVal e As GetDownloadQueCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetFoldersAndDocumentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetFoldersAndDocumentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetFoldersCompletedEventHandler(ByVal sender As Object, ByVal e As GetFoldersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetFoldersAndDocuments1CompletedEventHandler(ByVal sender As Object, ByVal e As GetFoldersAndDocuments1CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetFolders1CompletedEventHandler(ByVal sender As Object, ByVal e As GetFolders1CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDocuments1CompletedEventHandler(ByVal sender As Object, ByVal e As GetDocuments1CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetFoldersByPageCompletedEventHandler(ByVal sender As Object, ByVal e As GetFoldersByPageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDocumentsByPageCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentsByPageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetFoldersAndDocumentsByPageCompletedEventHandler(ByVal sender As Object, ByVal e As GetFoldersAndDocumentsByPageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub MoveCompletedEventHandler(ByVal sender As Object, ByVal e As MoveCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub CopyCompletedEventHandler(ByVal sender As Object, ByVal e As CopyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DownloadZipCompletedEventHandler(ByVal sender As Object, ByVal e As DownloadZipCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DownloadDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As DownloadDocumentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DownloadDocumentVersionCompletedEventHandler(ByVal sender As Object, ByVal e As DownloadDocumentVersionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDownloadInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetDownloadInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub CreateURLCompletedEventHandler(ByVal sender As Object, ByVal e As CreateURLCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub CreateUploadHandlerCompletedEventHandler(ByVal sender As Object, ByVal e As CreateUploadHandlerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DeleteUploadHandlerCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteUploadHandlerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UploadFileChunkCompletedEventHandler(ByVal sender As Object, ByVal e As UploadFileChunkCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UploadTiffAsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As UploadTiffAsPDFCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UploadTiffAsPDFWithHandlerCompletedEventHandler(ByVal sender As Object, ByVal e As UploadTiffAsPDFWithHandlerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UploadDocumentWithHandlerCompletedEventHandler(ByVal sender As Object, ByVal e As UploadDocumentWithHandlerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UploadDocumentWithHandler1CompletedEventHandler(ByVal sender As Object, ByVal e As UploadDocumentWithHandler1CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UploadDocumentWithHandler2CompletedEventHandler(ByVal sender As Object, ByVal e As UploadDocumentWithHandler2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UploadDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As UploadDocumentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UploadDocument1CompletedEventHandler(ByVal sender As Object, ByVal e As UploadDocument1CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UploadDocument2CompletedEventHandler(ByVal sender As Object, ByVal e As UploadDocument2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UploadDocument3CompletedEventHandler(ByVal sender As Object, ByVal e As UploadDocument3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub RegisterEmailCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterEmailCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ServerSideImportCompletedEventHandler(ByVal sender As Object, ByVal e As ServerSideImportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub CreateDocumentUsingTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As CreateDocumentUsingTemplateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub LockCompletedEventHandler(ByVal sender As Object, ByVal e As LockCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UnLockCompletedEventHandler(ByVal sender As Object, ByVal e As UnLockCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub EmptyRecycleBinCompletedEventHandler(ByVal sender As Object, ByVal e As EmptyRecycleBinCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub PurgeRecycleBinItemCompletedEventHandler(ByVal sender As Object, ByVal e As PurgeRecycleBinItemCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub RestoreRecycleBinItemCompletedEventHandler(ByVal sender As Object, ByVal e As RestoreRecycleBinItemCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetRecycleBinContentCompletedEventHandler(ByVal sender As Object, ByVal e As GetRecycleBinContentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDeleteLogCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeleteLogCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetFolderCatalogCompletedEventHandler(ByVal sender As Object, ByVal e As GetFolderCatalogCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub getApplicationParametersCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicationParametersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub CreateDomainCompletedEventHandler(ByVal sender As Object, ByVal e As CreateDomainCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DeleteDomainCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteDomainCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDomainsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDomainsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDomainCompletedEventHandler(ByVal sender As Object, ByVal e As GetDomainCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UpdateDomainCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDomainCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ArchiveDomainCompletedEventHandler(ByVal sender As Object, ByVal e As ArchiveDomainCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UnarchiveDomainCompletedEventHandler(ByVal sender As Object, ByVal e As UnarchiveDomainCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DomainExistsCompletedEventHandler(ByVal sender As Object, ByVal e As DomainExistsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDomainFlowsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDomainFlowsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetAllUsersCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllUsersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetCoWorkersCompletedEventHandler(ByVal sender As Object, ByVal e As GetCoWorkersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetUserCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub CreateUserCompletedEventHandler(ByVal sender As Object, ByVal e As CreateUserCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UpdateUserProfileCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateUserProfileCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ChangeUserStatusCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeUserStatusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ChangeUserPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeUserPasswordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UpdateUserEmailCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateUserEmailCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UpdateUserPreferencesCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateUserPreferencesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DeleteUserCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteUserCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetUserGroupCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserGroupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetGlobalGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As GetGlobalGroupsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetLocalGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As GetLocalGroupsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub CreateUserGroupCompletedEventHandler(ByVal sender As Object, ByVal e As CreateUserGroupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DeleteUsergroupCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteUsergroupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UpdateUserGroupNameCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateUserGroupNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetUserGroupMembersCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserGroupMembersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub AddUsergroupMemberCompletedEventHandler(ByVal sender As Object, ByVal e As AddUsergroupMemberCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub RemoveUsergroupMemberCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveUsergroupMemberCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDomainMembersCompletedEventHandler(ByVal sender As Object, ByVal e As GetDomainMembersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetLocalUsersCompletedEventHandler(ByVal sender As Object, ByVal e As GetLocalUsersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetManagersCompletedEventHandler(ByVal sender As Object, ByVal e As GetManagersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub AddUserAsDomainMemberCompletedEventHandler(ByVal sender As Object, ByVal e As AddUserAsDomainMemberCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub RemoveUserFromDomainMembershipCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveUserFromDomainMembershipCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub AddUserGroupAsDomainMemberCompletedEventHandler(ByVal sender As Object, ByVal e As AddUserGroupAsDomainMemberCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub RemoveUserGroupFromDomainMembershipCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveUserGroupFromDomainMembershipCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub AddManagerToDomainCompletedEventHandler(ByVal sender As Object, ByVal e As AddManagerToDomainCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub RemoveManagerFromDomainCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveManagerFromDomainCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SearchCompletedEventHandler(ByVal sender As Object, ByVal e As SearchCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetNextSearchPageCompletedEventHandler(ByVal sender As Object, ByVal e As GetNextSearchPageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetPreviousSearchPageCompletedEventHandler(ByVal sender As Object, ByVal e As GetPreviousSearchPageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetPropertySetDefinitionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPropertySetDefinitionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetPropertySetDefinitions1CompletedEventHandler(ByVal sender As Object, ByVal e As GetPropertySetDefinitions1CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetPropertySetFieldOptionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPropertySetFieldOptionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetPropertySetDefinitionCompletedEventHandler(ByVal sender As Object, ByVal e As GetPropertySetDefinitionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub CreatePropertySetDefinitionCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePropertySetDefinitionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub UpdatePropertySetDefinitionCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePropertySetDefinitionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DeletePropertySetDefinitionCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePropertySetDefinitionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub AddPropertySetFieldCompletedEventHandler(ByVal sender As Object, ByVal e As AddPropertySetFieldCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SetPropertySetLookupFieldParametersForMYSQLCompletedEventHandler(ByVal sender As Object, ByVal e As SetPropertySetLookupFieldParametersForMYSQLCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SetPropertySetLookupFieldParametersForSQLServerCompletedEventHandler(ByVal sender As Object, ByVal e As SetPropertySetLookupFieldParametersForSQLServerCompletedEventArgs)

''' <summary>
''' This matches the event raised from
''' OnSetPropertySetLookupFieldParametersForORACLEOperationCompleted, where sender is the srv
''' instance and e wraps the finished call's Results, Error, Cancelled and UserState.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SetPropertySetLookupFieldParametersForORACLECompletedEventHandler(ByVal sender As Object, ByVal e As SetPropertySetLookupFieldParametersForORACLECompletedEventArgs)

''' <summary>
''' Handlers of this type run on the context captured when AddPropertySetFieldOptionAsync was
''' called, because the raising method is invoked there.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub AddPropertySetFieldOptionCompletedEventHandler(ByVal sender As Object, ByVal e As AddPropertySetFieldOptionCompletedEventArgs)

''' <summary>
''' This is the signature for the event raised once per event-based DeletePropertySetFieldOption
''' call, and sender can be cast to srv.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DeletePropertySetFieldOptionCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePropertySetFieldOptionCompletedEventArgs)

''' <summary>
''' If no handler of this type is attached when a DeletePropertySetField call finishes, the result
''' is dropped and cannot be fetched later.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub DeletePropertySetFieldCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePropertySetFieldCompletedEventArgs)

''' <summary>
''' Handlers of this type get e.UserState as it was given to GetDocumentTypesAsync, which is Nothing
''' when the one-argument overload was used.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub GetDocumentTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentTypesCompletedEventArgs)
