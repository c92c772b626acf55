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
            Me.SetPropertySetLookupFieldParametersForORACLEOperationCompleted = AddressOf Me.OnSetPropertySetLookupFieldParametersForORACLEOperationCompleted
        End If
        ' InvokeAsync captures the current synchronization context. Under Windows Forms, the
        ' completed event is therefore raised on the UI thread that started the call.
        Me.InvokeAsync("SetPropertySetLookupFieldParametersForORACLE", New Object() {AuthenticationTicket, PropertySetName, FieldName, ORACLE_ServiceName, ORACLE_UserName, ORACLE_Password, sqlSentence}, Me.SetPropertySetLookupFieldParametersForORACLEOperationCompleted, userState)
    End Sub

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
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub AddPropertySetFieldOptionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String)
        ' Nothing as userState allows only one pending call at a time through this overload.
        Me.AddPropertySetFieldOptionAsync(AuthenticationTicket, PropertySetName, FieldName, OptionValue, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub AddPropertySetFieldOptionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String, ByVal userState As Object)
        If (Me.AddPropertySetFieldOptionOperationCompleted Is Nothing) Then
            Me.AddPropertySetFieldOptionOperationCompleted = AddressOf Me.OnAddPropertySetFieldOptionOperationCompleted
        End If
        ' The completed event fires only if a handler was attached before the call finishes.
        Me.InvokeAsync("AddPropertySetFieldOption", New Object() {AuthenticationTicket, PropertySetName, FieldName, OptionValue}, Me.AddPropertySetFieldOptionOperationCompleted, userState)
    End Sub

    Private Sub OnAddPropertySetFieldOptionOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome of the call is discarded.
        If (Not (Me.AddPropertySetFieldOptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddPropertySetFieldOptionCompleted(Me, New AddPropertySetFieldOptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeletePropertySetFieldOption", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeletePropertySetFieldOption(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String) As System.Xml.XmlNode
        ' The parameter list is the same as AddPropertySetFieldOption. Only the method name
        ' string differs, and that string decides which service operation runs.
        Dim results() As Object = Me.Invoke("DeletePropertySetFieldOption", New Object() {AuthenticationTicket, PropertySetName, FieldName, OptionValue})
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginDeletePropertySetFieldOption(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The order matches the synchronous form: ticket, property set, field, option value.
        Return Me.BeginInvoke("DeletePropertySetFieldOption", New Object() {AuthenticationTicket, PropertySetName, FieldName, OptionValue}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndDeletePropertySetFieldOption(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub DeletePropertySetFieldOptionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String)
        ' Nothing as userState allows only one pending call at a time through this overload.
        Me.DeletePropertySetFieldOptionAsync(AuthenticationTicket, PropertySetName, FieldName, OptionValue, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub DeletePropertySetFieldOptionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String, ByVal userState As Object)
        If (Me.DeletePropertySetFieldOptionOperationCompleted Is Nothing) Then
            Me.DeletePropertySetFieldOptionOperationCompleted = AddressOf Me.OnDeletePropertySetFieldOptionOperationCompleted
        End If
        ' The shared completion delegate is passed, so all DeletePropertySetFieldOption calls
        ' report through the same event.
        Me.InvokeAsync("DeletePropertySetFieldOption", New Object() {AuthenticationTicket, PropertySetName, FieldName, OptionValue}, Me.DeletePropertySetFieldOptionOperationCompleted, userState)
    End Sub

    Private Sub OnDeletePropertySetFieldOptionOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome of the call is discarded.
        If (Not (Me.DeletePropertySetFieldOptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeletePropertySetFieldOptionCompleted(Me, New DeletePropertySetFieldOptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeletePropertySetField", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeletePropertySetField(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String) As System.Xml.XmlNode
        ' The whole field is named here, so there is no option value. The array order must
        ' stay ticket, property set, field.
        Dim results() As Object = Me.Invoke("DeletePropertySetField", New Object() {AuthenticationTicket, PropertySetName, FieldName})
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
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub DeletePropertySetFieldAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String)
        ' Nothing as userState allows only one pending call at a time through this overload.
        Me.DeletePropertySetFieldAsync(AuthenticationTicket, PropertySetName, FieldName, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub DeletePropertySetFieldAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal userState As Object)
        If (Me.DeletePropertySetFieldOperationCompleted Is Nothing) Then
            Me.DeletePropertySetFieldOperationCompleted = AddressOf Me.OnDeletePropertySetFieldOperationCompleted
        End If
        ' The completed event is raised on the context captured when this call was made.
        Me.InvokeAsync("DeletePropertySetField", New Object() {AuthenticationTicket, PropertySetName, FieldName}, Me.DeletePropertySetFieldOperationCompleted, userState)
    End Sub

    Private Sub OnDeletePropertySetFieldOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome of the call is discarded.
        If (Not (Me.DeletePropertySetFieldCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeletePropertySetFieldCompleted(Me, New DeletePropertySetFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentTypes(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' The ticket is the only argument. The returned node is whatever the service sends
        ' back for this ticket.
        Dim results() As Object = Me.Invoke("GetDocumentTypes", New Object() {AuthenticationTicket})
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
        Return CType(results(0),System.Xml.XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub GetDocumentTypesAsync(ByVal AuthenticationTicket As String)
        ' Nothing as userState allows only one pending call at a time through this overload.
        Me.GetDocumentTypesAsync(AuthenticationTicket, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetDocumentTypesAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        If (Me.GetDocumentTypesOperationCompleted Is Nothing) Then
            Me.GetDocumentTypesOperationCompleted = AddressOf Me.OnGetDocumentTypesOperationCompleted
        End If
        ' The completed event is raised on the context captured when this call was made.
        Me.InvokeAsync("GetDocumentTypes", New Object() {AuthenticationTicket}, Me.GetDocumentTypesOperationCompleted, userState)
    End Sub

    Private Sub OnGetDocumentTypesOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome of the call is discarded.
        If (Not (Me.GetDocumentTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDocumentTypesCompleted(Me, New GetDocumentTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' This cancels only the pending event-based call started with this same userState.
        ' That call then completes with Cancelled set, and its Result throws.
        MyBase.CancelAsync(userState)
    End Sub

    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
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
            Return true
        End If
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
        MyBase.New(exception, cancelled, userState)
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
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
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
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

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' This throws when the call failed or was cancelled, before results is read.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class
