Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsvDIGINET
    
    ''' <summary>
    ''' Completion data for one finished obterBiometria call. It holds the error, cancel flag, user
    ''' state and results array passed to the constructor, and Result returns a biometriaRemoteOut.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterBiometriaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result reads only slot 0, the call's return value, and ignores any later entries.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create these objects; handlers receive them
        ''' from the completion event. userState comes back unchanged as UserState, which lets a
        ''' handler tell overlapping calls apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the error, the cancel flag and the user state. Result checks
            ' them on every read, so they must be set before the object is handed out.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept, not copied. The code that builds it must not reuse or
            ' change it after the event is raised.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Every read runs the error check again and then returns the same object reference. A
        ''' handler that changes the biometriaRemoteOut it receives therefore changes what later
        ''' reads on this instance return.
        ''' </summary>
        Public ReadOnly Property Result() As biometriaRemoteOut
            Get
                ' This must stay ahead of the index. When Error is set it throws
                ' TargetInvocationException with the real error as InnerException. When Cancelled
                ' is True it throws InvalidOperationException. Either way a failed call never
                ' reaches results(0), so handlers should check Error and Cancelled before reading
                ' Result.
                Me.RaiseExceptionIfNecessary
                ' A reference-type cast: Nothing in slot 0 gives Nothing, and an object of any
                ' other type throws InvalidCastException.
                Return CType(Me.results(0),biometriaRemoteOut)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holder for gravarCartao, whose reply is a String. CType from Object to String goes through
    ''' the Visual Basic runtime conversion. A numeric or Boolean value in slot 0 becomes its text
    ''' instead of raising an error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gravarCartaoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept exactly as it was passed in. Only slot 0 is ever read, and only after the error and
        ''' cancel checks have passed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, like every constructor in this file, so code in other assemblies can only
        ''' receive these objects, never build them. For a call that finished normally the array
        ''' needs at least one element, or Result throws IndexOutOfRangeException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor runs before the array is stored, so Error, Cancelled and
            ' UserState are already fixed when the field is assigned.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Worked conversions for slot 0: the Integer 42 reads as "42", the Boolean True reads as
        ''' "True", and a String comes back as the same instance.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Reading e.Error and e.Cancelled directly never throws. A handler can branch on
                ' them first and reach this line only for a call that finished normally.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 comes back as Nothing, not as an empty string, so callers that
                ' compare the reply text should allow for both.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holder for insereEmpresa. Reading Result on a cancelled call throws no matter what the
    ''' results array holds, because the cancel flag is checked before slot 0 is touched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class insereEmpresaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Assigned once in the constructor and never changed by this class afterwards, so every
        ''' read of Result looks at the same slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' When cancelled is True the results argument is never indexed. An empty array or Nothing
        ''' therefore causes no failure for a cancelled call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' There is no setter and no cache. The value is converted from slot 0 again on every read.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Error is checked before Cancelled, so when both are set the exception thrown
                ' wraps Error.
                Me.RaiseExceptionIfNecessary
                ' An object in slot 0 that has no conversion to String, such as an array, throws
                ' InvalidCastException here instead of returning text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of one alteraEmpresa call to its handler. Error, Cancelled and UserState
    ''' live in the base class, and Result hands out the String reply only when the call neither
    ''' failed nor was cancelled. DebuggerStepThrough makes the debugger step over these members
    ''' rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class alteraEmpresaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values for this call. Only index 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array without inspecting it. A bad shape only surfaces later, when Result is
        ''' read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A handler that reads Result without checking Error gets a
                ' TargetInvocationException. Its InnerException holds the failure from the call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply text as converted by the Visual Basic runtime. Nothing in slot
                ' 0 stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for gravarBiometria. It has the same layout as the other String holders
    ''' here: the base flags plus a results array whose first entry is the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gravarBiometriaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same role as in every holder in this file: the reply values, of which Result uses only
        ''' the first.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result twice repeats both checks and returns the same converted text each time.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Char in slot 0, such as "A"c, converts to the one-character string "A".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for excluiEmpresa. The reply string is reachable only for calls that
    ''' finished normally, because Result throws for a failed or cancelled call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class excluiEmpresaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState goes through untouched. A handler that compares it by reference with the value
        ''' it passed when starting the call can match this completion to its request.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Numeric replies are turned into text rather than rejected. A Long 7 in slot 0,
                ' for example, reads as "7".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for updatePerson: the call's String reply at index 0 of the stored array,
    ''' guarded by the base class's error and cancel checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updatePersonCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No validation happens here. An exception argument that is not Nothing is enough to make
        ''' every later Result read throw, whatever the array holds.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A TargetInvocationException from this line rethrows the stored error rather than
                ' reporting a new failure. Its InnerException is the exception given to the
                ' constructor.
                Me.RaiseExceptionIfNecessary
                ' A String in slot 0 is returned without conversion, so the handler gets the very
                ' same string object each time.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for removeRelation. Result returns the String reply or throws, and there is
    ''' no default text for a failed call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class removeRelationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The caller's array is kept by reference. Whatever sits in slot 0 when Result is read
            ' is what comes back, even if it was set after construction.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' When slot 0 holds Nothing the handler gets Nothing, so a call to a String method
                ' on the result needs a check first.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The obterAFDNSR reply text is passed on exactly as received; this class neither parses nor
    ''' validates it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterAFDNSRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply values. Result reads only the first.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Even when the call failed, the constructor accepts whatever results array it is given.
        ''' The failure is reported only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The text passes through without trimming or splitting, so line breaks and
                ' padding in the reply are kept as received.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' For atualizaDataHora the String reply is the only result here. Whether the update took
    ''' effect has to be judged by the caller from that text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class atualizaDataHoraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values, read at index 0 only.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' cancelled is stored by the base class. Once it is True, Result throws
        ''' InvalidOperationException on every read, with no way to reach slot 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A reply that is not already a String is converted by the runtime rules. A
                ' numeric status in slot 0 arrives as its decimal text, for example 0 as "0".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holder for obterEmpresa. It returns a typed empresaRemoteOut, while obterEmpresaXML below
    ''' returns the data as a String, and both use the same raise-first check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterEmpresaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values for obterEmpresa. Slot 0 is expected to hold an empresaRemoteOut or
        ''' Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Arguments are stored as given. The typed cast happens only when Result is read, so a
        ''' wrong type does not fail here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As empresaRemoteOut
            Get
                ' Errors from the call surface here, before the cast, so a handler's Catch for
                ' TargetInvocationException never sees a cast failure.
                Me.RaiseExceptionIfNecessary
                ' A wrong type in slot 0 throws InvalidCastException here, after the error check
                ' has passed, so that exception comes from the reply's content and not from the
                ' call itself.
                Return CType(Me.results(0),empresaRemoteOut)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The XML arrives as a plain String. Any parse error happens in the caller after Result has
    ''' already returned without error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterEmpresaXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values for obterEmpresaXML. Slot 0 holds the reply text.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly. Handlers receive instances from the
        ''' completion event only.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' For a failed call the exception is thrown here, so no partial or empty XML text
                ' ever reaches the caller.
                Me.RaiseExceptionIfNecessary
                ' The text comes back unchanged. Any declaration or encoding marker inside it is
                ' left for the caller's parser to read.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holder for getInstanceList, whose reply is an instanceResponse array. A failed list call
    ''' throws when Result is read; it never yields an empty list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getInstanceListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values. Slot 0 is expected to hold an instanceResponse array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor stores the three flags. This class adds only the array reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As instanceResponse()
            Get
                ' The cast is a reference conversion. An array of the wrong element type throws
                ' InvalidCastException here, after the error check.
                Me.RaiseExceptionIfNecessary
                ' The stored array is returned as is, without a copy, so changes a handler makes
                ' to its elements are seen by every later read on this instance. Nothing in slot 0
                ' yields Nothing, not an empty array, so check before looping.
                Return CType(Me.results(0),instanceResponse())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for insertRelation: the String reply guarded by the base class's Error and
    ''' Cancelled checks. Instances come only from code in this assembly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class insertRelationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values, of which only the first is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results array is not copied. Later changes to it by its owner are visible through
        ''' Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' The check is repeated on each read, so reading Result in a loop on a failed call
                ' throws on every pass.
                Me.RaiseExceptionIfNecessary
                ' A Boolean False in slot 0 reads as the text "False" rather than raising an
                ' error.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holder for getTaskDevice, which returns a single taskResponse, not a list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getTaskDeviceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values. Slot 0 is expected to hold one taskResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The same four-argument shape as every holder in this file, so one completion routine can
        ''' build any of them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As taskResponse
            Get
                ' Cancellation is reported here as InvalidOperationException, ahead of the cast,
                ' so a cancelled call never yields a Nothing task.
                Me.RaiseExceptionIfNecessary
                ' Nothing is a valid outcome of this cast. A caller that dereferences the task
                ' without checking will fail with a NullReferenceException that has nothing to do
                ' with the call's Error.
                Return CType(Me.results(0),taskResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holder for getEventList, whose reply is an eventResponse array. getRegisterEvents further
    ''' down uses the same element type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getEventListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values. Slot 0 is expected to hold an eventResponse array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Kept as given. A cancelled call may pass any array, since it is never indexed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As eventResponse()
            Get
                ' A handler that wants the events of a failed call gets only the exception from
                ' this line. The array is never exposed in that case.
                Me.RaiseExceptionIfNecessary
                ' The cast checks the array's runtime type. An array of a different element type
                ' throws InvalidCastException, and Nothing passes through unchanged.
                Return CType(Me.results(0),eventResponse())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for sendDeviceStatus. Result gives the String reply after the base class's
    ''' error and cancel checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendDeviceStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values, read only at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so handlers outside this assembly get these objects but cannot create their own.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' For a call with Error set, the exception is raised on every read, not only the
                ' first.
                Me.RaiseExceptionIfNecessary
                ' An Integer reply such as 1 comes back as "1", so a handler that compares the
                ' result with text should compare with the digit string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for disableDevice, in the same String form as enableDevice below. Result
    ''' throws for a failed or cancelled call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class disableDeviceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values. Slot 0 holds the reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The three base values become Error, Cancelled and UserState. None of them can be changed
        ''' after construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Stepping in the debugger skips this getter because of DebuggerStepThrough, so a
                ' break on a thrown exception is the way to stop here.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 gives Nothing rather than text, so a handler cannot tell a
                ' missing reply from a Nothing reply.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holder for deviceIsOnline, one of two holders here whose Result is a Boolean value type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class deviceIsOnlineCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values. Slot 0 holds the online flag in whatever form the reply arrived.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stored without conversion. The Boolean conversion happens only inside Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Worked conversions for slot 0: the Integer 0 gives False, the Integer -1 or 5
                ' gives True, and the string "False" gives False. The string "yes" throws
                ' InvalidCastException.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to Boolean uses the Visual Basic runtime conversion. Nothing
                ' becomes False, and a string such as "True" is parsed. A missing reply therefore
                ' reads exactly like an offline device.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for enableDevice, the counterpart of disableDevice above, with a String
    ''' Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class enableDeviceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values, used only at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' A cancelled call passes True for cancelled, after which Result can never return a value
        ''' for this instance.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Error and Cancelled are read directly from the base class. Checking them
                ' yourself first avoids exceptions in normal flow.
                Me.RaiseExceptionIfNecessary
                ' Runtime conversion, so a numeric reply becomes text instead of failing the read.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holder for deviceExists, which follows the same Boolean conversion rules as deviceIsOnline.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class deviceExistsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values. Slot 0 holds the existence flag.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The arguments are stored unchanged. The conversion to Boolean waits until Result is
        ''' read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' The check comes first, so a failed lookup throws instead of reading as False.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 converts to False, which a caller cannot tell apart from a
                ' reply saying the device does not exist.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holder for getDeviceList, whose reply is a deviceResponse array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDeviceListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values. Slot 0 is expected to hold a deviceResponse array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array is kept by reference, not copied, like every holder in this file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As deviceResponse()
            Get
                ' A handler that reads Result without first checking Error or Cancelled gets the
                ' exception rather than an empty device list.
                Me.RaiseExceptionIfNecessary
                ' The same array instance is returned on every read. Sorting or filtering it in
                ' place changes what other handlers of this event see.
                Return CType(Me.results(0),deviceResponse())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for updateDevice. Result returns the String reply, or throws when the call
    ''' failed or was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updateDeviceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Construction performs no checks. All validation is deferred to the first read of Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' The same raise-first check as every other Result in this file.
                Me.RaiseExceptionIfNecessary
                ' A Decimal 2.5 in slot 0 converts to text by the runtime rules, so the digits and
                ' separator can depend on the current culture.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for insertDevice, shaped like updateDevice and deleteDevice: a String Result
    ''' behind the error and cancel checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class insertDeviceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. userState is kept so a handler can match this completion to its
        ''' insertDevice request.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 stays Nothing, so a handler that logs or parses the result
                ' text should allow for it.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for deleteDevice. The reply text is available only when the call neither
    ''' failed nor was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class deleteDeviceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array needs an element at index 0 for a call that finished normally. Otherwise
        ''' reading Result throws IndexOutOfRangeException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A String reply is handed back as the same instance, unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for excluiDispositivo. Result returns its String reply after the error and
    ''' cancel checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class excluiDispositivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base class keeps the error and cancel state. This class only adds the reply array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' An object of a type with no String conversion in slot 0 throws
                ' InvalidCastException, after the call itself has been judged a success.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for obterDispositivoXML. The reply is XML text held as a plain String, and
    ''' Result performs no parsing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterDispositivoXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stored as given. No part of the XML is checked here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Parse errors in the text surface in the caller's parser, not here, because this
                ' line only converts to String.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for insereDispositivo: a String Result guarded by the base checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class insereDispositivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor taking the reply array and the base class's three values.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Two reads return the same text, since slot 0 is not changed by this class.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for atualizaDispositivo. Result gives the String reply, or throws when the
    ''' call failed or was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class atualizaDispositivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The exception passed in is what a failed Result read wraps as its InnerException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Boolean True in slot 0 reads as "True", so a status reply held in that form
                ' still reaches the handler as text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holder for obterColaboradores. The reply is an array of colaboradoresConsultaRemoteOut,
    ''' while obterColaboradoresXML returns the same kind of listing as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterColaboradoresCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values. Slot 0 is expected to hold a colaboradoresConsultaRemoteOut array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference. The element type is checked only by the cast in Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As colaboradoresConsultaRemoteOut()
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing yields Nothing, not an empty array. A handler that goes straight to
                ' Length or For Each must check for Nothing first.
                Return CType(Me.results(0),colaboradoresConsultaRemoteOut())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for obterDispositivoXMLByPis. The String reply is returned only for calls
    ''' that finished normally.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterDispositivoXMLByPisCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. The results array is kept, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' XML text in slot 0 passes through unchanged. Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for obterColaboradorXML. The reply is text, returned through the same
    ''' raise-first check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterColaboradorXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The arguments go to the base class and the field in the order the base class needs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A caller that loads this text as XML must handle Nothing, since Nothing in slot
                ' 0 is returned as is.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for excluiColaborador. It exposes the String reply only for a call that
    ''' finished normally.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class excluiColaboradorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' For a cancelled call the array is never read, so it can be empty.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Runtime conversion: the Integer 3 reads as "3" and a String comes back
                ' unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for gravarBiometriaHex, with the same String Result pattern as
    ''' gravarBiometria.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gravarBiometriaHexCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. Handlers receive these objects from the completion event only.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A failed call never returns a reply string from this line. It throws before the
                ' conversion runs.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for obterColaboradoresXML, the String counterpart of obterColaboradores
    ''' above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterColaboradoresXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply array and passes the outcome values to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The listing text comes back unconverted when slot 0 already holds a String.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holder for obterMonitoramento. The reply is a monitoringRemoteOut array, and
    ''' obterMonitoramentoXML is the String form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterMonitoramentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values. Slot 0 is expected to hold a monitoringRemoteOut array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array is stored by reference, so the monitoring array returned later is the one
        ''' placed in slot 0 by the caller.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As monitoringRemoteOut()
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read repeats the error check and the cast but returns the same array.
                ' Storing the first value in a local avoids repeated work without changing the
                ' result.
                Return CType(Me.results(0),monitoringRemoteOut())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for obterMonitoramentoXML, the String form of obterMonitoramento.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterMonitoramentoXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor following the same four-argument shape as the rest of this file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 gives Nothing rather than empty text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for obterColaboradorXMLByNrp, returning XML text through a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterColaboradorXMLByNrpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Arguments are stored without checks. A wrong reply type shows up only when Result is
        ''' read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The text passes through unchanged when slot 0 holds a String, and is converted
                ' by the runtime rules otherwise.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ativaInativaColaborador: the String reply, guarded by the error and
    ''' cancel checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ativaInativaColaboradorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState is kept unchanged for the handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Boolean in slot 0 reads as "True" or "False" text rather than as a Boolean
                ' value.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for insereColaborador. Result throws for a failed or cancelled call and
    ''' otherwise gives the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class insereColaboradorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor storing the reply array by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' An Integer reply such as 12 reads as "12".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holder for getRegisterEvents. It shares the eventResponse element type with getEventList, so
    ''' one routine can consume either result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getRegisterEventsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values. Slot 0 is expected to hold an eventResponse array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stored as given. The cast in Result enforces the element type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As eventResponse()
            Get
                Me.RaiseExceptionIfNecessary
                ' As with the other array holders, the stored array is returned without copying,
                ' and Nothing in slot 0 stays Nothing.
                Return CType(Me.results(0),eventResponse())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for alteraColaborador, the update counterpart of insereColaborador, with a
    ''' String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class alteraColaboradorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. The reply array is kept without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the reply text, or Nothing when slot 0 is Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the getUser completion. It receives the sender and an e of
    ''' getUserCompletedEventArgs, and any Sub with exactly these two parameters fits it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub getUserCompletedEventHandler(ByVal sender As Object, ByVal e As getUserCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the getDevice completion. Its sender is typed Object, so a handler
    ''' that needs the sending object must cast it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub getDeviceCompletedEventHandler(ByVal sender As Object, ByVal e As getDeviceCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the alteraSetor completion, with the same (sender, e) shape as every
    ''' delegate here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub alteraSetorCompletedEventHandler(ByVal sender As Object, ByVal e As alteraSetorCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the insereLocal completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub insereLocalCompletedEventHandler(ByVal sender As Object, ByVal e As insereLocalCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the obterDispositivo completion. e is an
    ''' obterDispositivoCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterDispositivoCompletedEventHandler(ByVal sender As Object, ByVal e As obterDispositivoCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the excluiLocal completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub excluiLocalCompletedEventHandler(ByVal sender As Object, ByVal e As excluiLocalCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the insereSetor completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub insereSetorCompletedEventHandler(ByVal sender As Object, ByVal e As insereSetorCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the alteraLocal completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub alteraLocalCompletedEventHandler(ByVal sender As Object, ByVal e As alteraLocalCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the excluiSetor completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub excluiSetorCompletedEventHandler(ByVal sender As Object, ByVal e As excluiSetorCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the obterColaborador completion. e is an
    ''' obterColaboradorCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterColaboradorCompletedEventHandler(ByVal sender As Object, ByVal e As obterColaboradorCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterBiometria receives an e whose Result is a biometriaRemoteOut and throws
    ''' when the call failed or was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterBiometriaCompletedEventHandler(ByVal sender As Object, ByVal e As obterBiometriaCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for gravarCartao reads its String reply from e.Result after checking e.Error and
    ''' e.Cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub gravarCartaoCompletedEventHandler(ByVal sender As Object, ByVal e As gravarCartaoCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for insereEmpresa. e.UserState lets one handler tell overlapping requests apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub insereEmpresaCompletedEventHandler(ByVal sender As Object, ByVal e As insereEmpresaCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for alteraEmpresa. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub alteraEmpresaCompletedEventHandler(ByVal sender As Object, ByVal e As alteraEmpresaCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for gravarBiometria. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub gravarBiometriaCompletedEventHandler(ByVal sender As Object, ByVal e As gravarBiometriaCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for excluiEmpresa. e.Result throws for a failed or cancelled call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub excluiEmpresaCompletedEventHandler(ByVal sender As Object, ByVal e As excluiEmpresaCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for updatePerson. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub updatePersonCompletedEventHandler(ByVal sender As Object, ByVal e As updatePersonCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for removeRelation. e.Result is the String reply, or Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub removeRelationCompletedEventHandler(ByVal sender As Object, ByVal e As removeRelationCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterAFDNSR. e.Result gives the reply text unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterAFDNSRCompletedEventHandler(ByVal sender As Object, ByVal e As obterAFDNSRCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for atualizaDataHora. Whether the update worked must be read from e.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub atualizaDataHoraCompletedEventHandler(ByVal sender As Object, ByVal e As atualizaDataHoraCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterEmpresa. e.Result is a typed empresaRemoteOut.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterEmpresaCompletedEventHandler(ByVal sender As Object, ByVal e As obterEmpresaCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterEmpresaXML. e.Result is the XML as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterEmpresaXMLCompletedEventHandler(ByVal sender As Object, ByVal e As obterEmpresaXMLCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for getInstanceList. e.Result is an instanceResponse array or Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub getInstanceListCompletedEventHandler(ByVal sender As Object, ByVal e As getInstanceListCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for insertRelation. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub insertRelationCompletedEventHandler(ByVal sender As Object, ByVal e As insertRelationCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for getTaskDevice. e.Result is one taskResponse, which can be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub getTaskDeviceCompletedEventHandler(ByVal sender As Object, ByVal e As getTaskDeviceCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for getEventList. Its e shares the eventResponse element type with
    ''' getRegisterEvents.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub getEventListCompletedEventHandler(ByVal sender As Object, ByVal e As getEventListCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for sendDeviceStatus. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub sendDeviceStatusCompletedEventHandler(ByVal sender As Object, ByVal e As sendDeviceStatusCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for disableDevice. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub disableDeviceCompletedEventHandler(ByVal sender As Object, ByVal e As disableDeviceCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for deviceIsOnline. e.Result is a Boolean, and Nothing in the reply reads as
    ''' False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub deviceIsOnlineCompletedEventHandler(ByVal sender As Object, ByVal e As deviceIsOnlineCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for enableDevice. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub enableDeviceCompletedEventHandler(ByVal sender As Object, ByVal e As enableDeviceCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for deviceExists. e.Result is a Boolean converted by the runtime rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub deviceExistsCompletedEventHandler(ByVal sender As Object, ByVal e As deviceExistsCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for getDeviceList. e.Result is a deviceResponse array shared by every read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub getDeviceListCompletedEventHandler(ByVal sender As Object, ByVal e As getDeviceListCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for updateDevice. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub updateDeviceCompletedEventHandler(ByVal sender As Object, ByVal e As updateDeviceCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for insertDevice. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub insertDeviceCompletedEventHandler(ByVal sender As Object, ByVal e As insertDeviceCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for deleteDevice. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub deleteDeviceCompletedEventHandler(ByVal sender As Object, ByVal e As deleteDeviceCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for excluiDispositivo. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub excluiDispositivoCompletedEventHandler(ByVal sender As Object, ByVal e As excluiDispositivoCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterDispositivoXML. e.Result is unparsed XML text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterDispositivoXMLCompletedEventHandler(ByVal sender As Object, ByVal e As obterDispositivoXMLCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for insereDispositivo. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub insereDispositivoCompletedEventHandler(ByVal sender As Object, ByVal e As insereDispositivoCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for atualizaDispositivo. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub atualizaDispositivoCompletedEventHandler(ByVal sender As Object, ByVal e As atualizaDispositivoCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterColaboradores. e.Result is a colaboradoresConsultaRemoteOut array or
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterColaboradoresCompletedEventHandler(ByVal sender As Object, ByVal e As obterColaboradoresCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterDispositivoXMLByPis. e.Result is XML text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterDispositivoXMLByPisCompletedEventHandler(ByVal sender As Object, ByVal e As obterDispositivoXMLByPisCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterColaboradorXML. e.Result is XML text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterColaboradorXMLCompletedEventHandler(ByVal sender As Object, ByVal e As obterColaboradorXMLCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for excluiColaborador. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub excluiColaboradorCompletedEventHandler(ByVal sender As Object, ByVal e As excluiColaboradorCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for gravarBiometriaHex. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub gravarBiometriaHexCompletedEventHandler(ByVal sender As Object, ByVal e As gravarBiometriaHexCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterColaboradoresXML. e.Result is the listing as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterColaboradoresXMLCompletedEventHandler(ByVal sender As Object, ByVal e As obterColaboradoresXMLCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterMonitoramento. e.Result is a monitoringRemoteOut array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterMonitoramentoCompletedEventHandler(ByVal sender As Object, ByVal e As obterMonitoramentoCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterMonitoramentoXML. e.Result is the String form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterMonitoramentoXMLCompletedEventHandler(ByVal sender As Object, ByVal e As obterMonitoramentoXMLCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterColaboradorXMLByNrp. e.Result is XML text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterColaboradorXMLByNrpCompletedEventHandler(ByVal sender As Object, ByVal e As obterColaboradorXMLByNrpCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for ativaInativaColaborador. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ativaInativaColaboradorCompletedEventHandler(ByVal sender As Object, ByVal e As ativaInativaColaboradorCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for insereColaborador. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub insereColaboradorCompletedEventHandler(ByVal sender As Object, ByVal e As insereColaboradorCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for getRegisterEvents. e.Result is an eventResponse array, like getEventList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub getRegisterEventsCompletedEventHandler(ByVal sender As Object, ByVal e As getRegisterEventsCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for alteraColaborador. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub alteraColaboradorCompletedEventHandler(ByVal sender As Object, ByVal e As alteraColaboradorCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for InsertBiometricHex. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub InsertBiometricHexCompletedEventHandler(ByVal sender As Object, ByVal e As InsertBiometricHexCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for updateStatusEvent. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub updateStatusEventCompletedEventHandler(ByVal sender As Object, ByVal e As updateStatusEventCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for sendUpdateDatetime. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub sendUpdateDatetimeCompletedEventHandler(ByVal sender As Object, ByVal e As sendUpdateDatetimeCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterColaboradorXMLSemLigacao. e.Result is XML text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterColaboradorXMLSemLigacaoCompletedEventHandler(ByVal sender As Object, ByVal e As obterColaboradorXMLSemLigacaoCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for removeRelacionamentoColaboradorDispositivo. e.Result is the String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub removeRelacionamentoColaboradorDispositivoCompletedEventHandler(ByVal sender As Object, ByVal e As removeRelacionamentoColaboradorDispositivoCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for adicionaRelacionamentoColaboradorDispositivo, the counterpart of the removal
    ''' handler above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub adicionaRelacionamentoColaboradorDispositivoCompletedEventHandler(ByVal sender As Object, ByVal e As adicionaRelacionamentoColaboradorDispositivoCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterLOG. e.Result is the reply text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterLOGCompletedEventHandler(ByVal sender As Object, ByVal e As obterLOGCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for obterAFD. e.Result is the reply text, passed on as received.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub obterAFDCompletedEventHandler(ByVal sender As Object, ByVal e As obterAFDCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for InsertBiometricHex. Result gives the String reply behind the base error
    ''' and cancel checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertBiometricHexCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. The results array is kept by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' An Integer reply such as 0 reads as "0". A String passes through unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for updateStatusEvent, with a String Result that throws for a failed or
    ''' cancelled call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updateStatusEventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base class keeps the outcome flags, and this class adds only the reply array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for sendUpdateDatetime. Result returns the reply text only when the call
    ''' finished normally.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendUpdateDatetimeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' For a cancelled call the array is never read, so it may be empty.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The conversion follows the runtime rules, so a Date in slot 0 would come back as
                ' formatted text, not as a Date.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for obterColaboradorXMLSemLigacao, returning XML text through a String
    ''' Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterColaboradorXMLSemLigacaoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stored without checks. Problems with the reply appear only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' XML text in slot 0 comes back unchanged, with no parsing here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for removeRelacionamentoColaboradorDispositivo. It has a String Result
    ''' guarded by the error and cancel checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class removeRelacionamentoColaboradorDispositivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor with the same four-argument shape as every holder in this file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Boolean True in slot 0 reads as "True".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for adicionaRelacionamentoColaboradorDispositivo, the counterpart of the
    ''' removal holder above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class adicionaRelacionamentoColaboradorDispositivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState is kept so a handler can pair this completion with its request.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A failed call throws before this line, so the text here always belongs to a call
                ' that finished normally.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for obterLOG. The reply text is exposed through Result only when the call
    ''' neither failed nor was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterLOGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply array without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Long log text is returned as one String, with line breaks kept as received.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for obterAFD, the companion of obterAFDNSR, with the same String Result
    ''' pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obterAFDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. The arguments are stored as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The reply text comes back unchanged, or as Nothing when slot 0 holds Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.diginet.digicon.com.br/")>  _
    Partial Public Class userResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.diginet.digicon.com.br/")>  _
    Partial Public Class deviceResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.diginet.digicon.com.br/")>  _
    Partial Public Class dispositivoRemoteOut
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.diginet.digicon.com.br/")>  _
    Partial Public Class colaboradorRemoteOut
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.diginet.digicon.com.br/")>  _
    Partial Public Class biometriaRemoteOut
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.diginet.digicon.com.br/")>  _
    Partial Public Class empresaRemoteOut
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.diginet.digicon.com.br/")>  _
    Partial Public Class instanceResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.diginet.digicon.com.br/")>  _
    Partial Public Class taskResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.diginet.digicon.com.br/")>  _
    Partial Public Class eventResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.diginet.digicon.com.br/")>  _
    Partial Public Class colaboradoresConsultaRemoteOut
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.diginet.digicon.com.br/")>  _
    Partial Public Class monitoringRemoteOut
    End Class
    
End Namespace
