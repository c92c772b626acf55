' Acts as a SOAP client over HTTP: srv inherits SoapHttpClientProtocol, and each remote operation
' is reached in three ways. A blocking call goes through Invoke, a Begin/End pair goes through
' BeginInvoke and EndInvoke, and an event-based XxxAsync method goes through InvokeAsync. The
' event-based path creates its completion callback on first use and keeps it in a field. When a
' call finishes, that callback raises XxxCompleted with a typed args object. The args classes at
' the end hold the raw result array and rethrow the call's error or cancellation when Result is
' read. Every operation takes the authentication ticket string as its first argument, and the
' order of the argument array must follow the order of the operation's parameters.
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
    Public Function BeginAddPropertySetFieldOption(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' args(3) sets the upper bound, so the array has four slots, 0 to 3. The arguments are
        ' serialized by position, so this order must match the parameter order of the remote
        ' operation.
        Dim args(3) As Object
        args(0) = AuthenticationTicket
        args(1) = PropertySetName
        args(2) = FieldName
        args(3) = OptionValue
        ' Returns at once. The caller must later pass the returned IAsyncResult to
        ' EndAddPropertySetFieldOption to get the result or see the failure. The name string is
        ' how the base class finds the SOAP action and namespaces, so it must match a method on
        ' this class that carries the SOAP method attribute.
        Return Me.BeginInvoke("AddPropertySetFieldOption", args, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddPropertySetFieldOption(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke blocks until the response has arrived and rethrows any SOAP fault or transport
        ' error. asyncResult must be the object returned by the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 holds the web method's return value. A null reply comes back as Nothing, and a
        ' reply that is not an XmlNode throws InvalidCastException.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddPropertySetFieldOptionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String)
        ' Delegates with a Nothing state object, so handlers of AddPropertySetFieldOptionCompleted
        ' see Nothing as UserState.
        Me.AddPropertySetFieldOptionAsync(AuthenticationTicket, PropertySetName, FieldName, OptionValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddPropertySetFieldOptionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String, ByVal userState As Object)
        ' The callback delegate is built on the first call only and then reused by every later
        ' call on this instance.
        If (Me.AddPropertySetFieldOptionOperationCompleted Is Nothing) Then
            Me.AddPropertySetFieldOptionOperationCompleted = AddressOf Me.OnAddPropertySetFieldOptionOperationCompleted
        End If
        Dim args(3) As Object
        args(0) = AuthenticationTicket
        args(1) = PropertySetName
        args(2) = FieldName
        args(3) = OptionValue
        ' Returns without waiting. When the reply arrives, the base class calls the stored
        ' callback with an InvokeCompletedEventArgs, through the synchronization context captured
        ' here, so a Windows Forms caller gets the event on its UI thread. A non-Nothing userState
        ' that is still tied to a pending call is rejected by the base class.
        Me.InvokeAsync("AddPropertySetFieldOption", args, Me.AddPropertySetFieldOptionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous call finishes. arg is always the InvokeCompletedEventArgs that
    ''' the base class builds, so the CType below cannot fail on that path.
    ''' </summary>
    Private Sub OnAddPropertySetFieldOptionOperationCompleted(ByVal arg As Object)
        ' AddPropertySetFieldOptionCompletedEvent is the backing delegate Visual Basic creates for
        ' the event. When it is Nothing, no handler is attached and the result is dropped without
        ' building an args object.
        If (Not (Me.AddPropertySetFieldOptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. A handler that
            ' reads Result on a failed or cancelled call gets an exception rather than a value.
            RaiseEvent AddPropertySetFieldOptionCompleted(Me, New AddPropertySetFieldOptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeletePropertySetFieldOption", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeletePropertySetFieldOption(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String) As System.Xml.XmlNode
        ' Blocks the calling thread until the reply arrives. The attribute above makes this a
        ' literal, wrapped document call: the four values become child elements of one wrapper
        ' element named after the operation, in this array order.
        Dim results() As Object = Me.Invoke("DeletePropertySetFieldOption", New Object() {AuthenticationTicket, PropertySetName, FieldName, OptionValue})
        ' A SOAP fault is raised by Invoke before this line runs, so this line only ever sees a
        ' successful reply, which may still be Nothing.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeletePropertySetFieldOption(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Four slots (bounds 0 to 3), in the same order as the array built in
        ' DeletePropertySetFieldOption.
        Dim args(3) As Object
        args(0) = AuthenticationTicket
        args(1) = PropertySetName
        args(2) = FieldName
        args(3) = OptionValue
        ' The string must equal the name of DeletePropertySetFieldOption, because the base class
        ' takes the SOAP action and namespaces from that method's attribute.
        Return Me.BeginInvoke("DeletePropertySetFieldOption", args, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeletePropertySetFieldOption(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must receive the IAsyncResult from BeginDeletePropertySetFieldOption. An IAsyncResult
        ' from any other call does not belong to this request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeletePropertySetFieldOptionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String)
        ' A convenience overload. Its completion event carries Nothing as UserState.
        Me.DeletePropertySetFieldOptionAsync(AuthenticationTicket, PropertySetName, FieldName, OptionValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeletePropertySetFieldOptionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal OptionValue As String, ByVal userState As Object)
        ' The delegate is created lazily and stored, so later calls skip the AddressOf.
        If (Me.DeletePropertySetFieldOptionOperationCompleted Is Nothing) Then
            Me.DeletePropertySetFieldOptionOperationCompleted = AddressOf Me.OnDeletePropertySetFieldOptionOperationCompleted
        End If
        Dim args(3) As Object
        args(0) = AuthenticationTicket
        args(1) = PropertySetName
        args(2) = FieldName
        args(3) = OptionValue
        ' The completion goes to OnDeletePropertySetFieldOptionOperationCompleted through the
        ' stored delegate. Passing a distinct userState per call lets CancelAsync target one
        ' request.
        Me.InvokeAsync("DeletePropertySetFieldOption", args, Me.DeletePropertySetFieldOptionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base class's completion data into the typed
    ''' DeletePropertySetFieldOptionCompletedEventArgs.
    ''' </summary>
    Private Sub OnDeletePropertySetFieldOptionOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is subscribed to DeletePropertySetFieldOptionCompleted.
        If (Not (Me.DeletePropertySetFieldOptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array goes into the args object, and its Result property reads slot
            ' 0 only after checking for error or cancellation.
            RaiseEvent DeletePropertySetFieldOptionCompleted(Me, New DeletePropertySetFieldOptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeletePropertySetField", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeletePropertySetField(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String) As System.Xml.XmlNode
        ' Sends three values, with no option value, in the order ticket, property set, field. The
        ' wrapped literal style names each element after its parameter.
        Dim results() As Object = Me.Invoke("DeletePropertySetField", New Object() {AuthenticationTicket, PropertySetName, FieldName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeletePropertySetField(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' args(2) gives three slots, 0 to 2. The size must match the operation's parameter count,
        ' or the request will not match the operation.
        Dim args(2) As Object
        args(0) = AuthenticationTicket
        args(1) = PropertySetName
        args(2) = FieldName
        ' Pairs with EndDeletePropertySetField, and the operation name must match the synchronous
        ' method above.
        Return Me.BeginInvoke("DeletePropertySetField", args, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeletePropertySetField(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any fault from the remote call here, on the thread that calls End.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeletePropertySetFieldAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String)
        ' Starts the call with Nothing as the state object.
        Me.DeletePropertySetFieldAsync(AuthenticationTicket, PropertySetName, FieldName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeletePropertySetFieldAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal FieldName As String, ByVal userState As Object)
        ' The callback is created once per client instance, on the first asynchronous call to this
        ' operation.
        If (Me.DeletePropertySetFieldOperationCompleted Is Nothing) Then
            Me.DeletePropertySetFieldOperationCompleted = AddressOf Me.OnDeletePropertySetFieldOperationCompleted
        End If
        Dim args(2) As Object
        args(0) = AuthenticationTicket
        args(1) = PropertySetName
        args(2) = FieldName
        ' Returns immediately, and the result is delivered only through
        ' DeletePropertySetFieldCompleted.
        Me.InvokeAsync("DeletePropertySetField", args, Me.DeletePropertySetFieldOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeletePropertySetFieldOperationCompleted(ByVal arg As Object)
        ' With no subscribers, the finished call has no observable effect on the caller.
        If (Not (Me.DeletePropertySetFieldCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args object keeps the raw array, so errors surface only when a handler reads
            ' Result.
            RaiseEvent DeletePropertySetFieldCompleted(Me, New DeletePropertySetFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentTypes(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' The only argument is the ticket, so the array has one element.
        Dim results() As Object = Me.Invoke("GetDocumentTypes", New Object() {AuthenticationTicket})
        ' The returned XmlNode is the response content as a raw XML fragment. The caller parses
        ' it, because no typed object is built from it.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentTypes(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' args(0) declares one slot, not an empty array, because Visual Basic array bounds are
        ' upper indexes.
        Dim args(0) As Object
        args(0) = AuthenticationTicket
        Return Me.BeginInvoke("GetDocumentTypes", args, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentTypes(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the reply for the matching BeginGetDocumentTypes call has arrived.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentTypesAsync(ByVal AuthenticationTicket As String)
        ' Delegates with Nothing as userState.
        Me.GetDocumentTypesAsync(AuthenticationTicket, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentTypesAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' The delegate is assigned once and reused by every later call on this instance.
        If (Me.GetDocumentTypesOperationCompleted Is Nothing) Then
            Me.GetDocumentTypesOperationCompleted = AddressOf Me.OnGetDocumentTypesOperationCompleted
        End If
        Dim args(0) As Object
        args(0) = AuthenticationTicket
        ' The completion runs OnGetDocumentTypesOperationCompleted on the captured synchronization
        ' context.
        Me.InvokeAsync("GetDocumentTypes", args, Me.GetDocumentTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocumentTypesOperationCompleted(ByVal arg As Object)
        ' No handler means nothing is raised.
        If (Not (Me.GetDocumentTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome so that GetDocumentTypesCompletedEventArgs.Result rethrows a
            ' failure instead of returning Nothing.
            RaiseEvent GetDocumentTypesCompleted(Me, New GetDocumentTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CancelAsync(ByVal userState As Object)
        ' The base class cancels the pending InvokeAsync call that was started with this same
        ' userState. That call's completed event then reports Cancelled as True, and reading
        ' Result throws.
        MyBase.CancelAsync(userState)
    End Sub
    
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing, or a reference to String.Empty, returns False before the Uri constructor runs.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' A string that is not a valid absolute URI makes the Uri constructor throw
        ' UriFormatException, so this method does not return False for malformed input.
        Dim wsUri As System.Uri = New System.Uri(url)
        ' Both conditions must hold. A remote host on a high port fails the host test, and
        ' localhost on port 443 fails the port test.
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
    ''' Holds the Results array from the finished call. Only slot 0 is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope means only code in the same assembly can create these objects. The exception,
    ''' cancel flag and user state go to AsyncCompletedEventArgs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws InvalidOperationException if the call was cancelled, and wraps a stored error
            ' in TargetInvocationException. The array is read only after the call succeeded.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when the reply was empty, and throws InvalidCastException if slot 0
            ' holds something other than an XmlNode.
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
    ''' Keeps the reply objects exactly as the SOAP layer returned them.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the array as given, without copying it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Reading Result on a failed or cancelled call throws here instead of returning a
            ' value.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is the web method's return value.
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
    ''' The raw reply, where slot 0 is expected to hold a byte array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' The returned array is the same instance held in results, so changes a handler makes
            ' to it are visible to other handlers of the same event.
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
    ''' Raw reply array for the completed call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Checks for error and cancellation first, so a failed call never exposes partial
            ' data.
            Me.RaiseExceptionIfNecessary
            ' A cast failure here means the reply's first element was not an XmlNode.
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
    ''' Holds the finished call's results, and only element 0 is used.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Rethrows the stored failure, wrapped in TargetInvocationException, or throws because
            ' of cancellation.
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
    ''' Array filled by the SOAP layer when the call finishes.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Rethrows any error stored when the call finished.
            Me.RaiseExceptionIfNecessary
            ' May return Nothing if the reply had no content.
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
    ''' Array of the reply's return values.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' A cancelled call makes this throw instead of returning.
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
    ''' Stores the raw outcome of the call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws for a failed or cancelled call before the cast.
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
    ''' Results array passed in by the completion callback.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Any fault from the remote call surfaces here, wrapped in TargetInvocationException.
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
    ''' Raw result array for the completed call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Guards against reading results after an error or cancellation.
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
    ''' Results as delivered by InvokeCompletedEventArgs.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Rethrows the call's exception, or throws because of cancellation.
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
    ''' Holds the unconverted reply values.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' The check comes first, so a failed call never reaches the indexing below.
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
    ''' Reply array where slot 0 carries the XML result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Rethrows the stored error on read, not when the event is raised.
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
    ''' The raw reply from the completed call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' A handler that ignores Error still meets the failure here.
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
    ''' Array handed over by the completion callback.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws if the call failed or was cancelled.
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
    ''' Unconverted results of the call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Every read repeats the error check, so each access throws on a failed call.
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
    ''' Raw reply array for the completed call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws instead of returning data from a failed or cancelled call.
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
    ''' Holds the reply, where element 0 is the XML result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' The error and cancellation check runs before the array is read.
            Me.RaiseExceptionIfNecessary
            ' Returns the reply's XML fragment, or Nothing if the reply was empty.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class
