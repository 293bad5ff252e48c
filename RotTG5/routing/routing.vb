Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace routing

''' <summary>
''' Completion arguments for an asynchronous call. Result is the String held in element 0 of the
''' results array. Reading Result throws if the call failed or was cancelled, so handlers should
''' check Error and Cancelled first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsereOrdemStopCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only element 0 is ever read. An array of length 0 makes Result throw
    ''' IndexOutOfRangeException once the error and cancel checks pass.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can build these arguments. The array is stored by
    ''' reference, not copied, so later writes to it by the creator show up in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps exception, cancelled and userState. RaiseExceptionIfNecessary reads
        ' the first two, and userState lets a handler tell concurrent calls apart.
        MyBase.New(exception, cancelled, userState)
        ' The constructor does no checks, so a Nothing or empty array is accepted here. It fails
        ' only later, when Result indexes it after the error and cancel checks have passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is the only member that reads results. Error, Cancelled and UserState come from the
    ''' base class and never throw, so a handler can branch on them and skip Result entirely.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' Throws TargetInvocationException wrapping the stored exception when one exists.
            ' Otherwise it throws InvalidOperationException when cancelled. It runs before the
            ' index so a failed call reports its own error, not an index or null error from
            ' results.
            Me.RaiseExceptionIfNecessary
            ' Under Option Strict Off this is a runtime conversion from Object. A Nothing element
            ' yields Nothing. A value that cannot become a String throws InvalidCastException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as InsereOrdemStopCompletedEventArgs: one String in element 0, guarded by the error
''' and cancel check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CancelaOrdemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Assigned only by the constructor below, and no member of this class writes it again. The
    ''' creator still holds the same array and can change its elements.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception and cancelled inputs are independent of each other. If both are given, reading
    ''' Result reports the exception, because the base check tests the error before the cancel flag.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' This has to run first in the constructor, since the base object is where Error,
        ' Cancelled and UserState are kept.
        MyBase.New(exception, cancelled, userState)
        ' Elements past index 0 are stored along with the rest but never read by this class.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing is cached. Each read repeats the check and the conversion, so two reads can differ
    ''' if element 0 was changed between them.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' Must stay ahead of the index so a cancelled call raises InvalidOperationException
            ' instead of touching results.
            Me.RaiseExceptionIfNecessary
            ' An Integer 42 in element 0 comes back as "42", and a Boolean True as "True", because
            ' the conversion from Object happens at run time.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. Reading Result on a failed call rethrows the failure wrapped
''' in TargetInvocationException; the original is in InnerException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AlteraOrdemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 carries the answer. A longer array works, but an empty one does not.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code inside this assembly can call this, so a handler receives an instance but cannot
    ''' build one.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState comes back unchanged through UserState, so one handler can match a completion
        ' to the call that started it.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading this in a handler for a failed call throws out of the handler itself. Guard with
    ''' Error and Cancelled first, or catch TargetInvocationException.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' When element 0 is already a String, that same String object is returned and no new
            ' String is made.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, read only after the failure and cancel check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AlteraOrdemStopCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept by reference, so the array seen here is whatever its creator last wrote into it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A Nothing results argument is allowed. Result then throws NullReferenceException, but only
    ''' when there is no error and no cancel.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' An exception of Nothing with cancelled False counts as success, and only in that case
        ' does Result reach the index.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed as String, so any structure inside the text is for the caller to parse. This class
    ''' does no parsing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' With cancelled True and exception Nothing, this throws InvalidOperationException and
            ' the index below never runs.
            Me.RaiseExceptionIfNecessary
            ' An empty String "" in element 0 comes back as "", which is not Nothing. Callers that
            ' test only for Nothing will let "" through.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. A Nothing element comes back as Nothing, so callers must
''' allow a null String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CancelaOrdemStopCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot layout as above, with index 0 the only position read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The four parameters map one to one onto what a handler sees: Result, Error, Cancelled and
    ''' UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No defensive copy is made, so later writes into the array by its creator change what
        ' Result returns.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read Error before this. Error holds the original exception, while Result throws it wrapped.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' With Nothing in element 0 this line succeeds. A handler that then calls a String
            ' member such as Trim on the result gets the NullReferenceException there instead.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, with the same failure and cancel rules as the other String
''' results in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetContEmprestimoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One payload slot per completion. This class holds no other state of its own.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No argument is validated here, so bad inputs only show up when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the caller's array itself, not a copy of it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The base class has no typed result, so this property is the only typed access to the
    ''' payload.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' For a failed call this throws TargetInvocationException. Catch it and read
            ' InnerException to get the original error.
            Me.RaiseExceptionIfNecessary
            ' A Date in element 0 is also converted to text rather than rejected, since the
            ' runtime conversion accepts the intrinsic types.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. The results array is kept by reference, not copied.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPedEmprestimoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the completion payload, of which only index 0 matters to this class.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same parameter order as the other args classes here: results, error, cancel flag, then user
    ''' state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only, so a handler cannot replace the returned String through this property.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' A cancelled call with no error makes this throw InvalidOperationException rather
            ' than return Nothing.
            Me.RaiseExceptionIfNecessary
            ' If element 0 holds an Object() or another type with no String conversion, this
            ' throws InvalidCastException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. Result throws on a failed or cancelled call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsereOfrEmprestimoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Set once in the constructor and never reassigned.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Because this is Friend, a test in another assembly can only get instances through code
    ''' inside this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read stands alone. Keeping the value in a local avoids repeating the check and the
    ''' conversion.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' Checks the error first and then the cancel flag. With neither set it returns quietly
            ' and the read goes on.
            Me.RaiseExceptionIfNecessary
            ' A results array of length 0 reaches this index and throws IndexOutOfRangeException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, read after RaiseExceptionIfNecessary.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDadosPapelCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot payload, where anything after index 0 is ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A True cancelled flag on its own is enough to make every read of Result throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Changing this type means element 0 must hold a matching value, or every read throws
    ''' InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' Must come before the index so that an error is reported as itself, even when results
            ' is Nothing.
            Me.RaiseExceptionIfNecessary
            ' For results = {Nothing, "x"} this returns Nothing, because only index 0 is read.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. Result throws InvalidOperationException when the call was
''' cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustAberCliCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Payload array from the creator, of which this class reads only the first slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState may be any object, including Nothing, and is handed back untouched.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Element 0 is not checked, so handlers must allow for a Nothing return.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' For a call with an error, the thrown TargetInvocationException carries that error in
            ' InnerException.
            Me.RaiseExceptionIfNecessary
            ' A Boolean False in element 0 comes back as "False".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, guarded like the other String results in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustAberCliBMFCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stores the answer in element 0 only.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing checks that exception and cancelled agree. Both may be set, and then the error wins
    ''' when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Converts element 0 again on every read, and nothing is remembered between reads.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' Throws before the index, so a failed call whose results is Nothing still reports its
            ' own error.
            Me.RaiseExceptionIfNecessary
            ' A Long 10 in element 0 comes back as "10".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. An empty results array throws IndexOutOfRangeException on
''' read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustAberAssCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept as given, without copying or trimming.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the four inputs and does nothing else.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only access to element 0, guarded by the base check.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' If the call was cancelled and no error was set, this throws
            ' InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' results = {Nothing} is a valid success that returns Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. A Nothing element yields Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustodiaPapelCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only index 0 is read, so an array of length 3 still yields just its first element.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The error, cancel flag and user state go to the base class. Only results is kept here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result and Error exclude each other: while Error is set, Result cannot be read without
    ''' throwing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Char "A" in element 0 comes back as the String "A".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, read after the failure and cancel check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustodiaPapelClienteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The first slot holds the payload, and any later slots go unused.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' For Result to succeed on a good call, the caller must pass an array with at least one
    ''' element.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Two reads return the same String reference, provided element 0 is a String and has not
    ''' changed.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' When element 0 cannot convert, the InvalidCastException thrown here escapes from
            ' whichever handler reads Result.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Here Result is a String array, not a single String. Element 0 must hold a String() or Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetFinanceiroDisponivelClienteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to hold a String(), unlike the String-valued classes above.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing here checks that element 0 has the array type that Result casts to.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The outer array is kept by reference, and so is the String() inside element 0.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Every read returns the same array instance held in results. Changing its elements in a
    ''' handler changes what later reads of Result see.
    ''' </summary>
    Public ReadOnly Property Result() As String()
        Get
            ' On failure this throws before the cast, so a wrong type in element 0 never shows.
            Me.RaiseExceptionIfNecessary
            ' A cast to an array type does no element conversion. Any object other than a String()
            ' or Nothing throws InvalidCastException. An empty String() comes back as length 0,
            ' not Nothing.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

''' <summary>
''' String array result, with the same rules as GetFinanceiroDisponivelClienteCompletedEventArgs: no
''' copy on read, no element conversion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSaldoDisponivelClienteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 should hold a String() or Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The type of element 0 is not checked at construction. A mismatch only appears when Result is
    ''' read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Nothing element returns Nothing, not an empty array. Callers that check only Length get
    ''' NullReferenceException in that case.
    ''' </summary>
    Public ReadOnly Property Result() As String()
        Get
            ' A cancelled call with no error throws InvalidOperationException before the cast
            ' runs.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array itself, so callers that sort or edit it alter the shared
            ' instance.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. Result throws on a failed or cancelled call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSubContasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String payload at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception given here becomes Error on the base object.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws rather than returning Nothing when the call did not succeed.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' An Integer 0 in element 0 comes back as "0", not Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' The only member here whose Result is a signed byte array. Element 0 must hold an SByte() or
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSubContasCompactadoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 should hold an SByte() or Nothing. To read a value as unsigned, add 256 when it is
    ''' negative: -128 becomes 128 and -1 becomes 255.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' As in the other args classes, the array type is not checked here. Only the read enforces it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Values run from -128 to 127. A byte read as -1 has the bit pattern 255, so code expecting
    ''' unsigned bytes has to reinterpret each value, not range-check it.
    ''' </summary>
    Public ReadOnly Property Result() As SByte()
        Get
            ' On failure the cast below is never reached, so a wrong payload type stays hidden
            ' behind the reported error.
            Me.RaiseExceptionIfNecessary
            ' No conversion happens: a Byte() or any other type in element 0 throws
            ' InvalidCastException. The returned array is the stored instance, not a copy.
            Return CType(Me.results(0),SByte())
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, read after RaiseExceptionIfNecessary.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSubContasShortCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the payload at index 0 only.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the inputs without validation, so an empty results array fails only when read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Handlers get Nothing when element 0 is Nothing, and a String otherwise.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' Rethrows the error wrapped, and the original type is available from InnerException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, with the same failure and cancel rules as the other String
''' results in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSubContasAssOrdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot result storage.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' cancelled True with exception Nothing makes every read of Result throw
    ''' InvalidOperationException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Repeated reads repeat the check, and reading changes no state.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Short 7 in element 0 comes back as "7".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. A Nothing element yields Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetExecucoesOrdemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 carries the String answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Argument order matters: results first, then the error, the cancel flag and the user state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns plain text, and any parsing of it is left to the caller.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' If results is Nothing and the call succeeded, this index throws
            ' NullReferenceException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. Result throws InvalidOperationException when cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDetalhesOrdemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot payload, stored by reference.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Instances can only be built inside this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Error holds the original exception, whereas reading this throws it wrapped in
    ''' TargetInvocationException.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Decimal in element 0 is converted to its text rather than rejected.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, guarded by the error and cancel check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetResumoOrdemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds the answer, and other slots are ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Even when the call failed, a handler can read UserState to match this completion to its
    ''' call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' There is no setter. The value can change only if the creator writes into the shared array.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. The failure from a failed call is in the InnerException of
''' the TargetInvocationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetResumoOrdemBmfCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class keeps the error, cancel flag and user state. Only results is stored here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' For a failed call, reading this throws inside the handler, and if not caught it escapes the
    ''' event.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. The results array is stored by reference.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDicionarioPapelCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored by reference, with element 0 read on every access.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing checks that results has at least one element.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns Nothing for a Nothing element, and the converted text otherwise.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, read only after the failure and cancel check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOfertasPubCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the result array, of which only the first element is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only when both the exception and the cancel flag are unset does Result get as far as
    ''' results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading this while Cancelled is True throws InvalidOperationException.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. Result throws on a failed or cancelled call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InserePedOfertaPubCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Payload at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the arguments without checks.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Errors come out wrapped in TargetInvocationException, not as their own type.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. An empty results array throws IndexOutOfRangeException on
''' read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AlteraPedOfertaPubCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only Result reads this field.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing is accepted for results, and it fails only on a read after a successful call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A String result that may be Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, with the same rules as the other String results in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ExcluiPedOfertaPubCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Does no work beyond storing its inputs and passing three of them to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Evaluated again on each access, with nothing cached.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. A Nothing element yields Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidaPedOfertaPubCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The first element is the payload.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState comes back through UserState unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check Error and Cancelled before reading this, so a handler does not throw.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, guarded by RaiseExceptionIfNecessary.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DesvalidaPedOfertaPubCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot payload kept by reference.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the error and cancel flag separately, and the error takes precedence when Result is
    ''' read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A String result, or Nothing when element 0 is Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 holding an Integer -5 comes back as "-5".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. Result throws InvalidOperationException when cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidaLimPedOfrPubCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The first element holds the result, and later ones are ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Constructing with cancelled True makes this instance permanently unreadable through Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing is cached, so every read checks and converts again.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, read after the failure and cancel check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsereOfertaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 carries the String payload.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the caller's array without copying it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' When Error is not Nothing, reading this throws TargetInvocationException.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty results array reaches here only on success, and then throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. The failure is rethrown wrapped, not as its original type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AlteraOfertaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot payload.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can build this, so the payload type depends entirely on that
    ''' code.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only, and returns whatever element 0 converts to at the moment of the read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, with the same failure and cancel rules as the other String
''' results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ExcluiOfertaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' None of the four arguments is validated.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check Cancelled first: when it is True and no error was set, this throws
    ''' InvalidOperationException.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' If element 0 is Nothing, this returns Nothing rather than "".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. A value that cannot convert to String throws
''' InvalidCastException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOfertasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Payload array, of which index 0 is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores results and forwards the rest to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Converts again on each read, so a changed element 0 shows up on the next read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, guarded like the rest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetItemOfertaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the results array from the creator.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No validation; problems with the array appear only through Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on a failed or cancelled call, and returns element 0 as a String otherwise.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Byte 200 in element 0 comes back as "200".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. The results array is not copied.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPedidoOfertaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 is the only slot used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception passed here is what InnerException will hold when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A handler may get Nothing here, so test for it before using String members.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0. Result throws on a failed or cancelled call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetItemPedOfertaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String payload slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Forwards the exception, cancel flag and user state to the base class, and keeps results
    ''' here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading this in a handler for a failed call throws, so check Error first.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result in element 0, read only after the failure and cancel check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AssociaPDFOfertaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepts a Nothing results array, which fails only on a successful read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the text in element 0 once the base check passes.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments with one String in element 0. Result runs the base error and cancel check,
''' then converts element 0 from Object at run time. The debugger steps over its members instead of
''' into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CancelaOrdemAgendadaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only Result reads this array, and only its first slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Forwards the exception, cancel flag and user state to the base class, and keeps only
    ''' results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An error wins over a cancel here, because the base check tests Error first.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element gives Nothing, and an Integer 3 gives "3".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' String result in element 0, read only after the base check confirms there was no error and no
''' cancel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustodiaPapelClienteTravaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept by reference, so the creator's later writes show through.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No checks; an empty array fails with IndexOutOfRangeException on a successful read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Handlers should allow for Nothing as well as text.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Carries one String in element 0, with the same read rules as the String classes above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOrdensAgendadaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 is the payload, and other slots go unread.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Builds an instance from the four completion values, and is callable only within this
    ''' assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws TargetInvocationException for a failed call, with the cause in InnerException.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Single-String completion arguments. Result throws on failure or cancel, and otherwise converts
''' element 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOrdensCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the results array as passed in.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing for results is accepted and fails only on a successful read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read repeats the check and the conversion, with nothing stored between reads.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments holding a String in element 0, read through the base error and cancel
''' guard.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOrdensShortCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only the first element is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The cancel flag given here makes Result throw InvalidOperationException when no error is
    ''' set.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns Nothing when element 0 is Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' String result in element 0, guarded by the base check before any index is taken.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOrdensStopCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored by reference and read at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState is available as UserState, even for failed calls.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check Error before reading, or a failed call throws from inside the handler.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments whose Result is an SByte() taken from element 0 with no element conversion.
''' The returned array is the stored instance, so edits made by a handler are seen by later reads.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSnapshotOrdensCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 should hold an SByte() or Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The payload type is not checked here, only when Result casts it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Nothing element returns Nothing, not an empty array. A negative value such as -2 stands
    ''' for the unsigned byte 254.
    ''' </summary>
    Public ReadOnly Property Result() As SByte()
        Get
            ' On failure this throws first, so the cast below does not run.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SByte())
        End Get
    End Property
End Class

''' <summary>
''' Single String in element 0, returned after the base error and cancel check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStatusRoteadorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only Result reads this field.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Inputs are stored and forwarded without any validation.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Boolean True in element 0 comes back as "True".
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments with a String payload at index 0, following the same rules as the String
''' classes above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStatusRoteadorBmfCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept by reference, not copied.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Passing both an exception and cancelled True makes Result report the exception.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only and recomputed on every access.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' String result at index 0, read through the base error and cancel guard.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStatusRoteadorBmfMsgCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The payload array, read only at its first slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A results array of length 0 makes a successful read throw IndexOutOfRangeException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns Nothing when element 0 is Nothing, so callers must test for it.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments with one String in element 0. Result throws on failure or cancel, and
''' converts otherwise.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStatusRoteadorBmfMsgLoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the array from the creator without copying it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Callable only within this assembly, and does no checks.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Failures come out as TargetInvocationException, with the original error inside.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' String payload at index 0, read after the base check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStatusRoteadorMsgCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The only slot read is index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState comes back through UserState for matching calls to completions.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A cancelled call with no error makes this throw InvalidOperationException.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments carrying a String in element 0, with the same guard as the rest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStatusRoteadorMsgLoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored as passed, by reference.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception argument becomes Error, and Result rethrows it wrapped.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An Integer 12 in element 0 comes back as "12".
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' String result in element 0. It is returned as text, and any parsing of it is left to the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetTimeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only the first element is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing for results is accepted and fails only on a successful read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read repeats the check, and nothing is cached.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments whose Result is a Byte() taken from element 0, with values from 0 to 255.
''' The stored array is returned itself, so handler edits change later reads.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetZipDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 should hold a Byte() or Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array type is not checked here, only on read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing and an empty Byte() are different returns, so test for both before using the bytes.
    ''' </summary>
    Public ReadOnly Property Result() As Byte()
        Get
            ' For a failed call this throws before the cast, so the payload type is never
            ' examined.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

''' <summary>
''' String completion arguments, with element 0 read after the base error and cancel check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsereOrdemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Payload array, of which only index 0 is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores results, and passes the other three inputs to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check Error and Cancelled first, since reading this on a failed call throws.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments with one String in element 0, guarded like the other String classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsereOrdemAgendadaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept by reference, so later writes by the creator show through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No checks on the inputs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns Nothing for a Nothing element.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' String completion arguments. Result throws for a failed or cancelled call and otherwise converts
''' element 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsereOrdemTravasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only index 0 of this array is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' An empty or Nothing results array fails only when Result is read after a successful call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An error takes precedence over a cancel when this is read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

End Namespace
