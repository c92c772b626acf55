' Wraps the outcome of asynchronous XML web-service calls in event-argument objects, one class per
' operation, each derived from AsyncCompletedEventArgs. Every class keeps the array of returned
' values given to its Friend constructor and passes the error, the cancellation flag and the user
' state to the base class. Each class exposes a Result property typed as XmlNode. Reading Result
' first calls RaiseExceptionIfNecessary, so a failed or cancelled call throws instead of yielding
' data; only after that is element 0 of the stored array cast to XmlNode. The classes share no
' state, and each instance reads only its own array.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class RestoreRecycleBinItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array for one completed call. Result looks only at index 0 and expects it to hold an
    ''' XmlNode or Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope limits construction to code in this assembly. Nothing here checks results, so
    ''' an empty or Nothing array is accepted now and only fails later, when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' In Visual Basic a call to MyBase.New has to be the first statement of a constructor. The
        ' base class stores exception, cancelled and userState and exposes them as Error,
        ' Cancelled and UserState.
        MyBase.New(exception, cancelled, userState)
        ' Only the reference is stored, so this instance shares the array with its creator rather
        ' than holding its own copy.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only and worked out on each access. No value is cached, so every read repeats both the
    ''' failure check and the cast.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' When Error is set, this throws a TargetInvocationException wrapping it, even if the
            ' call is also flagged as cancelled. With no error but Cancelled true, it throws
            ' InvalidOperationException. Only a call with neither condition reaches the next line.
            Me.RaiseExceptionIfNecessary
            ' Example: for an array holding one XmlElement, that element comes back typed as
            ' XmlNode. A string in slot 0 makes the cast throw InvalidCastException, and a Nothing
            ' slot returns Nothing.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetRecycleBinContentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the outcome array of one asynchronous call; Result reads only element 0, as the
    ''' XML answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can create these arguments. Exception, cancelled
    ''' and userState go unchanged to the base class and come back as Error, Cancelled and
    ''' UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class is set up before results is stored. Error, Cancelled and UserState are
        ' fixed from this point on, because the base class offers them only for reading.
        MyBase.New(exception, cancelled, userState)
        ' The array is kept by reference, not copied, so a later change to its first element
        ' by whoever built it shows through Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check Error and Cancelled before reading this, or be ready to catch what the check below
    ''' throws.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws before results is touched: a TargetInvocationException wrapping Error
            ' when the call failed, or an InvalidOperationException when it was cancelled.
            ' Reading results first would return whatever the array holds for a call that
            ' never produced an answer. The check runs on every read, so each read of a failed
            ' result throws again.
            Me.RaiseExceptionIfNecessary
            ' Only the first element is read, and any further elements are ignored. A Nothing
            ' element comes back as Nothing, and an element of another type throws
            ' InvalidCastException. An empty array throws IndexOutOfRangeException, and a
            ' Nothing array throws NullReferenceException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetDeleteLogCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Shared by reference with whoever built these arguments. Element 0 is the only slot ever
    ''' read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the raw outcome of the call. The error, the cancellation flag and the user state are
    ''' not kept in this class but in the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState is passed through untouched, so a caller can use it to match this completion
        ' to the request that started it.
        MyBase.New(exception, cancelled, userState)
        ' No copy is made and no length check runs, so the shape of the array is only tested when
        ' Result is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed as XmlNode rather than a narrower node class, so callers get whatever node the call
    ''' placed in slot 0.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' A failed or cancelled call throws here, before results(0) is read; the check
            ' repeats on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' An array of length zero makes this line throw IndexOutOfRangeException, and a
            ' Nothing results makes it throw NullReferenceException. Neither is caught here.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetFolderCatalogCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the values returned by the call. Only the first one matters to Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepts any array, including one whose first element is not an XmlNode. A mismatch surfaces
    ''' as InvalidCastException on the first read of Result, not here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState all come from this call, so passing the arguments in a
        ' different order would mislabel the outcome.
        MyBase.New(exception, cancelled, userState)
        ' The array is kept as it was given. Writing to its element 0 afterwards changes what
        ' Result returns.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read calls the failure check again. Code that reads Result several times pays for the
    ''' check and the cast every time.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Must stay ahead of the cast below, so an error or a cancellation surfaces
            ' instead of the contents of results.
            Me.RaiseExceptionIfNecessary
            ' With Option Strict Off a plain assignment would also compile, but CType makes the
            ' conversion visible. In both cases a value that is not an XmlNode fails at run time.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getApplicationParametersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is read as the answer. Any elements after it are carried along but never read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so code outside this assembly can read these arguments but cannot make new ones.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The exception given here is what RaiseExceptionIfNecessary wraps later. If it is Nothing
        ' and cancelled is False, Result goes on to read the array.
        MyBase.New(exception, cancelled, userState)
        ' Stored as the only field of this class. There is no other state to keep in step with it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns XmlNode for this operation as well. Callers must pick the data they need out of the
    ''' node themselves.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws TargetInvocationException for a failed call or InvalidOperationException
            ' for a cancelled one; results is not read in either case.
            Me.RaiseExceptionIfNecessary
            ' Example: results holding two nodes, A and B, gives A and ignores B. Results holding
            ' one Nothing gives Nothing without any error.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class CreateDomainCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reference to the array given to the constructor. It is never reassigned after that.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No validation takes place here. The constructor only passes its arguments on and stores
    ''' them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled set to True with exception Nothing makes every later read of Result throw
        ' InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Assigned after the base call, as the language requires the base constructor to run
        ' first.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Has no setter, so the answer can only change through the shared array, not through this
    ''' property.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Moving the cast above this line would let a failed call return whatever
            ' results(0) holds instead of raising its error.
            Me.RaiseExceptionIfNecessary
            ' Reached only when the call neither failed nor was cancelled. An empty array still
            ' throws IndexOutOfRangeException here.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class DeleteDomainCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array of outcome values. Result reads index 0 only.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction is limited to this assembly. Subscribers to the completion receive an instance
    ''' and cannot build one.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A non-Nothing exception wins over the cancellation flag when Result is read, because the
        ' check looks at Error first.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array itself, not a copy of it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read re-runs the failure check and re-casts element 0. No value is stored between
    ''' reads.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' A failed or cancelled call throws here, before results(0) is read; the check
            ' repeats on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing if slot 0 is Nothing, and throws InvalidCastException if slot 0
            ' holds a value that is not an XmlNode.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetDomainsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The returned values are kept as a plain Object array. Typing happens only when Result casts
    ''' element 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the four parts of a completion in a fixed order: values, error, cancellation flag and
    ''' caller state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the error, the flag and the state. This class adds only the results
        ' array.
        MyBase.New(exception, cancelled, userState)
        ' A Nothing array is stored without complaint and surfaces later as NullReferenceException
        ' in Result, once the failure check has passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The only public member this class adds to its base.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Must stay ahead of the cast below, so an error or a cancellation surfaces
            ' instead of the contents of results.
            Me.RaiseExceptionIfNecessary
            ' Example: an array of length 1 holding an XmlDocument returns that document typed as
            ' XmlNode, since XmlDocument derives from XmlNode.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetDomainCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' First element holds the answer. The length of the array is not checked anywhere in this
    ''' class.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor: only code in this assembly can create these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState set here is read back unchanged, so it can tie this result to the request that
        ' started the call.
        MyBase.New(exception, cancelled, userState)
        ' Because the reference is shared, this instance sees any change that its creator makes to
        ' the array later.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws for a failed or cancelled call instead of returning Nothing, so callers cannot
    ''' mistake a failure for an empty answer.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws TargetInvocationException for a failed call or InvalidOperationException
            ' for a cancelled one; results is not read in either case.
            Me.RaiseExceptionIfNecessary
            ' The cast is checked at run time. A wrong type throws InvalidCastException rather
            ' than returning Nothing.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class UpdateDomainCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array handed over at construction. Result reads its index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The arguments are stored without being checked. Any problem with results shows up only when
    ''' Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error takes precedence over the cancellation flag when Result later runs its check.
        MyBase.New(exception, cancelled, userState)
        ' The one field this class sets. Everything else lives in the base class.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' No caching: each read repeats the check and the cast, so two reads can differ if the shared
    ''' array changed in between.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Moving the cast above this line would let a failed call return whatever
            ' results(0) holds instead of raising its error.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 only. An array of length 0 throws IndexOutOfRangeException here.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class ArchiveDomainCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array of returned values. Only element 0 reaches callers, through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Assembly-scoped constructor. No argument is checked, so a Nothing array is accepted.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The failure state is fixed by this call. The base class offers no way to change Error or
        ' Cancelled afterwards.
        MyBase.New(exception, cancelled, userState)
        ' The array is shared with its creator, not copied.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading this property is the only place where a stored error or cancellation turns into an
    ''' exception.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' A failed or cancelled call throws here, before results(0) is read; the check
            ' repeats on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' With a non-empty array whose slot 0 is Nothing, Result returns Nothing quietly.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class UnarchiveDomainCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the call's outcome. Result reads only the first element.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepts whatever the creator passes, including an empty array. Trouble appears only when
    ''' Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A non-Nothing exception here makes every later read of Result throw a
        ' TargetInvocationException that carries it as the inner exception.
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference, so the instance shares the array with whoever built it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Cast to XmlNode on each read. No typed copy is kept.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Must stay ahead of the cast below, so an error or a cancellation surfaces
            ' instead of the contents of results.
            Me.RaiseExceptionIfNecessary
            ' Example: results holding a single XmlNode N returns N. An array of length 0 throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class DomainExistsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array of values from the call. Result takes index 0 as the node to return.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so construction stays inside this assembly. The arguments are not checked.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The cancellation flag set here makes later reads of Result throw
        ' InvalidOperationException when no error is present.
        MyBase.New(exception, cancelled, userState)
        ' Keeps a reference to the array, so later writes to it by the creator show through
        ' Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The failure check and the cast both run on every read of this property.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' A failed or cancelled call throws here, before results(0) is read; the check
            ' repeats on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' The answer comes back as an XmlNode even here, not as a Boolean; callers must
            ' read it from the XML.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetDomainFlowsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The call's returned values. Only element 0 is ever read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction is limited to this assembly. The four arguments are kept as given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState take their values from these three arguments and cannot
        ' change later.
        MyBase.New(exception, cancelled, userState)
        ' An empty or Nothing array is stored without complaint and throws only once Result passes
        ' its failure check.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns an XmlNode, so callers must read the data they need out of the node.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws TargetInvocationException for a failed call or InvalidOperationException
            ' for a cancelled one; results is not read in either case.
            Me.RaiseExceptionIfNecessary
            ' A slot 0 that is not an XmlNode throws InvalidCastException. A Nothing slot gives
            ' Nothing.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetAllUsersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array kept for Result. Elements after index 0 are never read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor: callers outside this assembly receive these arguments but cannot make
    ''' them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' When exception is non-Nothing, it is reported in place of any data, whatever the
        ' cancelled flag says.
        MyBase.New(exception, cancelled, userState)
        ' Shared reference to the array, with no copy taken.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' No setter and no cache: the property is worked out fresh on every read.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Moving the cast above this line would let a failed call return whatever
            ' results(0) holds instead of raising its error.
            Me.RaiseExceptionIfNecessary
            ' Example: an array holding one node gives that node. An array holding an Integer in
            ' slot 0 throws InvalidCastException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetCoWorkersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the returned values. Result reads the first of them.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the array as it is. Its length and element types are tested only when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the error, the cancellation flag and the caller state, and this
        ' class relies on its check when Result is read.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference. A later change to element 0 by the creator changes what Result
        ' returns.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rerunning the check on each read means a failed call throws on every read, not only the
    ''' first.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' A failed or cancelled call throws here, before results(0) is read; the check
            ' repeats on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' IndexOutOfRangeException for an empty array, and NullReferenceException if results
            ' is Nothing.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array of outcome values. Index 0 is the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only this assembly builds these arguments. No argument is checked.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState comes back unchanged, and callers can use it to tell concurrent calls apart.
        MyBase.New(exception, cancelled, userState)
        ' The stored array is the same object the creator holds.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Gives the answer as an XmlNode, or throws if the call failed or was cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Must stay ahead of the cast below, so an error or a cancellation surfaces
            ' instead of the contents of results.
            Me.RaiseExceptionIfNecessary
            ' Example: slot 0 holding Nothing returns Nothing. Slot 0 holding an XmlText returns
            ' it typed as XmlNode.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class CreateUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The values returned by the call, kept as they were given.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction is limited to this assembly, and its arguments are stored without checks.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A non-Nothing exception here turns every later read of Result into a
        ' TargetInvocationException.
        MyBase.New(exception, cancelled, userState)
        ' The assignment shares the array, so the instance does not own a copy of it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The check and the cast run again on each read. Nothing is cached.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws TargetInvocationException for a failed call or InvalidOperationException
            ' for a cancelled one; results is not read in either case.
            Me.RaiseExceptionIfNecessary
            ' An empty array throws IndexOutOfRangeException here, because index 0 is read without
            ' checking the length.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class UpdateUserProfileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values. Only element 0 is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor. Any array is accepted, including one of length 0.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error outranks Cancelled when the check in Result runs.
        MyBase.New(exception, cancelled, userState)
        ' Stores the caller's array without copying it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The node is read out of results on each access rather than saved once.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Moving the cast above this line would let a failed call return whatever
            ' results(0) holds instead of raising its error.
            Me.RaiseExceptionIfNecessary
            ' Example: an array holding node P and then node Q gives P, and Q is ignored.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class ChangeUserStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array shared with its creator. Result reads index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can create these arguments, and nothing here checks them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With exception Nothing and cancelled False, Result skips straight past its check to the
        ' cast.
        MyBase.New(exception, cancelled, userState)
        ' No copy is made, so later changes to the array's element 0 are seen by Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws rather than returning data for a failed or cancelled call.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' A failed or cancelled call throws here, before results(0) is read; the check
            ' repeats on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' Cast checked at run time. A non-XmlNode in slot 0 throws InvalidCastException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class ChangeUserPasswordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the values the call returned. Slot 0 is the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend and unchecked: the arguments go straight to the base class and to the field.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The caller's state object comes back through UserState without being touched.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed as XmlNode, so any node type in slot 0 is returned as its base class.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Must stay ahead of the cast below, so an error or a cancellation surfaces
            ' instead of the contents of results.
            Me.RaiseExceptionIfNecessary
            ' NullReferenceException if results is Nothing, because the array is indexed without a
            ' guard.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class UpdateUserEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array. Only its first element is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Assembly-scoped constructor. Nothing stops an empty array from being passed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState are set once here and only read afterwards.
        MyBase.New(exception, cancelled, userState)
        ' Shares the array rather than copying it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Worked out on every read, with the failure check first and then the cast.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws TargetInvocationException for a failed call or InvalidOperationException
            ' for a cancelled one; results is not read in either case.
            Me.RaiseExceptionIfNecessary
            ' Example: a one-element array holding Nothing gives Nothing, while a zero-element
            ' array throws IndexOutOfRangeException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class UpdateUserPreferencesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so construction stays inside this assembly. The arguments are not checked.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A non-Nothing exception makes Result throw on each read, whether or not cancelled is
        ' True.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reference the creator passed in.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' No setter. The answer can change only through the shared array.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Moving the cast above this line would let a failed call return whatever
            ' results(0) holds instead of raising its error.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 typed as XmlNode. A value of any other type throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class DeleteUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array of outcome values. Element 0 is the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction is limited to this assembly. A Nothing array is accepted here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records whether the call failed or was cancelled, which Result checks
        ' before reading data.
        MyBase.New(exception, cancelled, userState)
        ' No copy is taken of the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reads the array afresh each time and caches nothing.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' A failed or cancelled call throws here, before results(0) is read; the check
            ' repeats on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' Example: results holding a string throws InvalidCastException, and results holding
            ' an XmlElement returns it.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetUserGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The call's returned values. Result reads index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend and unchecked, so validation is left to Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The user state goes through unchanged and comes back as UserState.
        MyBase.New(exception, cancelled, userState)
        ' Shared, not copied: the creator's later writes show through.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Gives an XmlNode, or throws when the call failed or was cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Must stay ahead of the cast below, so an error or a cancellation surfaces
            ' instead of the contents of results.
            Me.RaiseExceptionIfNecessary
            ' An empty array throws IndexOutOfRangeException at this index.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetGlobalGroupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array. Index 0 is the only slot used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can call this constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A cancelled call with no error makes Result throw InvalidOperationException on each
        ' read.
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference as it was given.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' No caching: the check and the cast run on every access.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws TargetInvocationException for a failed call or InvalidOperationException
            ' for a cancelled one; results is not read in either case.
            Me.RaiseExceptionIfNecessary
            ' Example: two nodes in the array give the first one, and the second is never read.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetLocalGroupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Values returned by the call. Result reads the first.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor. No argument is checked.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error takes priority over Cancelled when Result runs its check.
        MyBase.New(exception, cancelled, userState)
        ' The array is shared with its creator, not copied.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Recomputed on every read, so repeated reads cost a check and a cast each time.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Moving the cast above this line would let a failed call return whatever
            ' results(0) holds instead of raising its error.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot 0 returns Nothing, and a slot of the wrong type throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class CreateUserGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction is limited to this assembly, and the arguments are stored without checks.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The error passed here is what Result wraps in a TargetInvocationException.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns an XmlNode, and callers must read the data they need from it.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' A failed or cancelled call throws here, before results(0) is read; the check
            ' repeats on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' Example: an empty array throws IndexOutOfRangeException, and an array holding one
            ' node returns that node.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class DeleteUsergroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values. Slot 0 is the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend: only this assembly creates these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled, Error and UserState are fixed by this call.
        MyBase.New(exception, cancelled, userState)
        ' No copy, so the creator's changes to the array remain visible.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws for a failed or cancelled call and otherwise casts slot 0.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Must stay ahead of the cast below, so an error or a cancellation surfaces
            ' instead of the contents of results.
            Me.RaiseExceptionIfNecessary
            ' NullReferenceException when results is Nothing, since it is indexed without a guard.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class UpdateUserGroupNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the outcome values. Only index 0 is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Assembly-scoped and unchecked constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The state object returns as UserState, unchanged.
        MyBase.New(exception, cancelled, userState)
        ' Shares the array rather than copying it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' No setter and no cache, so the value is worked out on each read.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws TargetInvocationException for a failed call or InvalidOperationException
            ' for a cancelled one; results is not read in either case.
            Me.RaiseExceptionIfNecessary
            ' Example: slot 0 holding an XmlAttribute returns it typed as XmlNode.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetUserGroupMembersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array. Result reads its first element.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so construction stays inside this assembly, and the arguments are not checked.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' When exception is set, it takes precedence over the cancelled flag in Result.
        MyBase.New(exception, cancelled, userState)
        ' The reference is stored as given.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Every read repeats the failure check and the cast.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Moving the cast above this line would let a failed call return whatever
            ' results(0) holds instead of raising its error.
            Me.RaiseExceptionIfNecessary
            ' A slot 0 that is not an XmlNode throws InvalidCastException. Nothing gives Nothing.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class AddUsergroupMemberCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values. Element 0 is the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly can construct these arguments, and empty arrays are accepted.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class holds the error, cancellation and state that Result consults.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference, so the creator's later writes show through.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Gives the node, or throws for a failed or cancelled call.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' A failed or cancelled call throws here, before results(0) is read; the check
            ' repeats on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' Example: a one-element array holding node R returns R.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class RemoveUsergroupMemberCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array of outcome values. Result reads index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend and unchecked constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With cancelled True and no exception, Result throws InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Shares the caller's array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Recomputed on every read, with nothing cached.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Must stay ahead of the cast below, so an error or a cancellation surfaces
            ' instead of the contents of results.
            Me.RaiseExceptionIfNecessary
            ' An empty array throws IndexOutOfRangeException here.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetDomainMembersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values. Only element 0 is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction is limited to this assembly, and the arguments are kept as given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState comes back exactly as passed, so it can link the result to its request.
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference, not a copy.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on failure or cancellation and otherwise returns slot 0 as XmlNode.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws TargetInvocationException for a failed call or InvalidOperationException
            ' for a cancelled one; results is not read in either case.
            Me.RaiseExceptionIfNecessary
            ' Example: slot 0 holding an Integer throws InvalidCastException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetLocalUsersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array. Index 0 holds the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor that checks none of its arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error outranks Cancelled when Result checks them.
        MyBase.New(exception, cancelled, userState)
        ' The creator's array is shared, not copied.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' No cache, so each read costs a check and a cast.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Moving the cast above this line would let a failed call return whatever
            ' results(0) holds instead of raising its error.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot 0 gives Nothing without raising an error.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetManagersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Assembly-scoped constructor, with no checks on its arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The error given here is what Result reports, wrapped in TargetInvocationException.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns an XmlNode, and callers must read the data they need from it.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' A failed or cancelled call throws here, before results(0) is read; the check
            ' repeats on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' NullReferenceException if results is Nothing, and IndexOutOfRangeException if it is
            ' empty.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class AddUserAsDomainMemberCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array. Only the first element is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend: only code in this assembly can construct these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' These three values are fixed here and only read afterwards.
        MyBase.New(exception, cancelled, userState)
        ' Shares the array with its creator.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Computed on every access, with no setter.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Must stay ahead of the cast below, so an error or a cancellation surfaces
            ' instead of the contents of results.
            Me.RaiseExceptionIfNecessary
            ' Example: two elements give the first, and the rest are ignored.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class RemoveUserFromDomainMembershipCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Values returned by the call. Index 0 is the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor that accepts any array, including an empty one.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The cancelled flag here drives the InvalidOperationException that Result throws.
        MyBase.New(exception, cancelled, userState)
        ' Reference kept as given.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws for a failed or cancelled call and otherwise casts slot 0.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws TargetInvocationException for a failed call or InvalidOperationException
            ' for a cancelled one; results is not read in either case.
            Me.RaiseExceptionIfNecessary
            ' A value of the wrong type in slot 0 throws InvalidCastException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class AddUserGroupAsDomainMemberCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array. Result reads its first element.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction is limited to this assembly, and the arguments are not checked.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error is checked before Cancelled, so it wins if both are set.
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Repeats the check and the cast on every read.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Moving the cast above this line would let a failed call return whatever
            ' results(0) holds instead of raising its error.
            Me.RaiseExceptionIfNecessary
            ' Example: a one-element array holding Nothing returns Nothing.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class RemoveUserGroupFromDomainMembershipCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values. Only index 0 is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor with no checks.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The state object comes back unchanged as UserState.
        MyBase.New(exception, cancelled, userState)
        ' Shares the caller's array without copying it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws or returns a node. Nothing is cached between reads.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' A failed or cancelled call throws here, before results(0) is read; the check
            ' repeats on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' An empty array throws IndexOutOfRangeException at this index.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class AddManagerToDomainCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array. Element 0 is the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly constructs these arguments, and it passes them unchecked.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the error, the flag and the state that Result checks.
        MyBase.New(exception, cancelled, userState)
        ' No copy is made of the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Recomputed on each read.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Must stay ahead of the cast below, so an error or a cancellation surfaces
            ' instead of the contents of results.
            Me.RaiseExceptionIfNecessary
            ' Example: slot 0 holding an XmlElement returns that element as an XmlNode.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class RemoveManagerFromDomainCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values, read at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend and unchecked constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A non-Nothing exception here causes a TargetInvocationException on each read of Result.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns an XmlNode, or throws on failure or cancellation.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws TargetInvocationException for a failed call or InvalidOperationException
            ' for a cancelled one; results is not read in either case.
            Me.RaiseExceptionIfNecessary
            ' A Nothing array gives NullReferenceException, and an empty one gives
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class SearchCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array. Result reads the first element only.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor that accepts any array without checks.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error takes precedence over Cancelled when Result runs.
        MyBase.New(exception, cancelled, userState)
        ' The array is shared with its creator, not copied.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check and cast on every read, with nothing cached.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Moving the cast above this line would let a failed call return whatever
            ' results(0) holds instead of raising its error.
            Me.RaiseExceptionIfNecessary
            ' Example: results holding nodes S1 and S2 returns S1 only.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetNextSearchPageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Values returned by the call. Index 0 is the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction is limited to this assembly, and its arguments are not checked.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' These values become Error, Cancelled and UserState, fixed from here on.
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws for a failed or cancelled call and otherwise returns slot 0.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Must run before the array is touched, so that a failed call raises its error instead
            ' of returning stale or absent data.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 cast to XmlNode. A wrong type throws InvalidCastException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetPreviousSearchPageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array. Only the first element is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor that does no validation.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The state object passes through unchanged to UserState.
        MyBase.New(exception, cancelled, userState)
        ' Shares the caller's array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Recomputed on each access.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws TargetInvocationException wrapping Error, or InvalidOperationException if the
            ' call was only cancelled. Otherwise it returns normally.
            Me.RaiseExceptionIfNecessary
            ' Example: an empty array throws IndexOutOfRangeException here, after the check has
            ' passed.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetPropertySetDefinitionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values, read at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can build these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the error, the flag and the state.
        MyBase.New(exception, cancelled, userState)
        ' Reference stored, not a copy.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Gives an XmlNode, and callers must read the data they need from it.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Repeated on every read, so a failed call throws each time Result is accessed.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives Nothing, and a non-node slot throws InvalidCastException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetPropertySetDefinitions1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array. Slot 0 holds the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor that accepts an empty array without complaint.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error outranks Cancelled in the check that Result makes.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' No setter and no cache.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Keeps data from a failed or cancelled call out of reach by throwing first.
            Me.RaiseExceptionIfNecessary
            ' Example: results holding one node N returns N.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetPropertySetFieldOptionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values. Index 0 only.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Assembly-scoped constructor with no checks.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' These three arguments define how Result behaves for the lifetime of the instance.
        MyBase.New(exception, cancelled, userState)
        ' Shares the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check, then cast, on every read.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws if Error is set or Cancelled is True. Otherwise it has no effect.
            Me.RaiseExceptionIfNecessary
            ' NullReferenceException for a Nothing array, and IndexOutOfRangeException for an
            ' empty one.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetPropertySetDefinitionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array read at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend: construction stays inside this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState is returned unchanged to whoever handles the completion.
        MyBase.New(exception, cancelled, userState)
        ' No copy is made.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the node or throws.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Must stay first in the getter, or a failed call would return whatever the array
            ' holds.
            Me.RaiseExceptionIfNecessary
            ' Example: an XmlDocument in slot 0 comes back typed as XmlNode.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class CreatePropertySetDefinitionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values. Element 0 is the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend and unchecked constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A non-Nothing exception makes every later read of Result throw.
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Worked out on each access.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Raises the stored error or the cancellation before any data is read.
            Me.RaiseExceptionIfNecessary
            ' A wrong type in slot 0 throws InvalidCastException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class UpdatePropertySetDefinitionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array. Only index 0 is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly constructs these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error takes priority over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Shares the caller's array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' No cache, so each read repeats both steps.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws for a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Example: an empty array throws IndexOutOfRangeException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class DeletePropertySetDefinitionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values. Slot 0 is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor that does not check results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the three outcome values for Result to check.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference, with no copy.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns an XmlNode or throws.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Each read rechecks, so the exception repeats on every access to a failed result.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 returns Nothing.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class AddPropertySetFieldCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array, read at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Assembly-scoped and unchecked.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The state object is carried through unchanged.
        MyBase.New(exception, cancelled, userState)
        ' Shares the array with its creator.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Recomputed on every read.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Stops a failed or cancelled call before the cast.
            Me.RaiseExceptionIfNecessary
            ' Example: one node in the array returns that node.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class SetPropertySetLookupFieldParametersForMYSQLCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values. Index 0 only.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor that accepts any array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error is reported ahead of Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Gives an XmlNode, and callers must read the data they need from it.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws TargetInvocationException or InvalidOperationException when the call did not
            ' succeed.
            Me.RaiseExceptionIfNecessary
            ' A Nothing array throws NullReferenceException here.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class SetPropertySetLookupFieldParametersForSQLServerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array. Element 0 holds the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly constructs these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the error, the flag and the state.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check, then cast, on every access.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Must precede the cast, so that errors surface before data.
            Me.RaiseExceptionIfNecessary
            ' Example: an XmlComment in slot 0 returns typed as XmlNode.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class SetPropertySetLookupFieldParametersForORACLECompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values, read at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, with no checks on its arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A cancelled call without an error makes Result throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Shares the creator's array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing cached between reads.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws for a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' An empty array throws IndexOutOfRangeException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class AddPropertySetFieldOptionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array. Only the first element is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Assembly-scoped constructor that accepts an empty array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled in the later check.
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the node or throws.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Repeated on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' Example: slot 0 holding a Boolean throws InvalidCastException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class DeletePropertySetFieldOptionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values. Slot 0 is the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend and unchecked.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The user state comes back unchanged.
        MyBase.New(exception, cancelled, userState)
        ' Shares the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Recomputed on each access.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Keeps failure data out of reach by throwing before the read.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class DeletePropertySetFieldCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome array read at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly can build these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The three outcome values are fixed here.
        MyBase.New(exception, cancelled, userState)
        ' No copy is made.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Gives an XmlNode or throws.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws when Error is set or Cancelled is True.
            Me.RaiseExceptionIfNecessary
            ' A Nothing array gives NullReferenceException, and an empty one gives
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetDocumentTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returned values. Only element 0 is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor with no checks on its arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error outranks Cancelled when Result checks them.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference, so later writes by the creator show through Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check and cast run again on every read.
    ''' </summary>
    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Must run before the array is read, so a failed call raises its error.
            Me.RaiseExceptionIfNecessary
            ' Example: results holding node D and then node E returns D, and E is ignored.
            Return CType(Me.results(0),System.Xml.XmlNode)
        End Get
    End Property
End Class
