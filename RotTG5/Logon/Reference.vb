Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Logon
    
    ''' <summary>
    ''' Each handler in this namespace receives the event data for one completed call of the
    ''' matching login-service operation. The reply is read from e.Result, after e.Error and
    ''' e.Cancelled have been checked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub LoginCompletedEventHandler(ByVal sender As Object, ByVal e As LoginCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers of this type receive LoginHBCompletedEventArgs. Its Result hands back the String()
    ''' stored in the first reply slot without copying or checking it, so a handler must test for
    ''' Nothing and for the array's length before it reads any element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub LoginHBCompletedEventHandler(ByVal sender As Object, ByVal e As LoginHBCompletedEventArgs)
    
    ''' <summary>
    ''' The event data for LoginHomeBroker also returns a String(). Because sender is typed Object,
    ''' a handler that needs the object that raised the event must cast it first, and that cast
    ''' fails if the handler was attached to an event on some other type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub LoginHomeBrokerCompletedEventHandler(ByVal sender As Object, ByVal e As LoginHomeBrokerCompletedEventArgs)
    
    ''' <summary>
    ''' LoginIp handlers get the same String() reply shape as the other login variants in this
    ''' namespace. A shared routine that takes a String() can therefore process the reply of any of
    ''' them once each handler has read its own e.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub LoginIpCompletedEventHandler(ByVal sender As Object, ByVal e As LoginIpCompletedEventArgs)
    
    ''' <summary>
    ''' A LoginIpBrowser handler receives the array found at index 0 of the stored reply, and the
    ''' event data ignores any further slots it was given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub LoginIpBrowserCompletedEventHandler(ByVal sender As Object, ByVal e As LoginIpBrowserCompletedEventArgs)
    
    ''' <summary>
    ''' LoginIpBrowserCompletedEventArgs and LoginIpBrowserNewCompletedEventArgs both derive
    ''' directly from AsyncCompletedEventArgs and not from each other. A method whose e parameter is
    ''' typed as one of them cannot be bound to the delegate for the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub LoginIpBrowserNewCompletedEventHandler(ByVal sender As Object, ByVal e As LoginIpBrowserNewCompletedEventArgs)
    
    ''' <summary>
    ''' LoginNew handlers receive a String() reply. Nothing in the event data joins its elements,
    ''' trims them or checks how many there are.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub LoginNewCompletedEventHandler(ByVal sender As Object, ByVal e As LoginNewCompletedEventArgs)
    
    ''' <summary>
    ''' Unlike the login handlers above, this one receives a single String. The event data converts
    ''' the stored Object with CType to String, so a numeric reply arrives as its text and a missing
    ''' one arrives as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObterAutorizacaoParaRendaFixaCompletedEventHandler(ByVal sender As Object, ByVal e As ObterAutorizacaoParaRendaFixaCompletedEventArgs)
    
    ''' <summary>
    ''' This handler gets the same single-String reply as the ObterAutorizacaoParaRendaFixa handler
    ''' above, but the two delegates take different event data types. One method can serve both only
    ''' if it declares e as the shared base class and casts e before reading Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObterAutorizacaoParaClubesFundosCompletedEventHandler(ByVal sender As Object, ByVal e As ObterAutorizacaoParaClubesFundosCompletedEventArgs)
    
    ''' <summary>
    ''' LoginXML handlers receive a String() like the other login variants. The event data does no
    ''' XML parsing, so any such work falls to the handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub LoginXMLCompletedEventHandler(ByVal sender As Object, ByVal e As LoginXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Logout handlers receive a Boolean. The event data converts the stored Object with CType, and
    ''' converting Nothing to Boolean gives False, so a reply that carried no value cannot be told
    ''' apart from an explicit False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub LogoutCompletedEventHandler(ByVal sender As Object, ByVal e As LogoutCompletedEventArgs)
    
    ''' <summary>
    ''' LogoutHB also yields a Boolean. With Option Strict Off the conversion runs when Result is
    ''' read: a stored "True" becomes True, while a stored "yes" makes reading Result throw
    ''' InvalidCastException inside the handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub LogoutHBCompletedEventHandler(ByVal sender As Object, ByVal e As LogoutHBCompletedEventArgs)
    
    ''' <summary>
    ''' LogoutNew returns a Boolean converted from whatever was stored. For numbers, zero reads as
    ''' False and any other value, such as 1 or -1, reads as True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub LogoutNewCompletedEventHandler(ByVal sender As Object, ByVal e As LogoutNewCompletedEventArgs)
    
    ''' <summary>
    ''' The four logout event data classes have no common type that declares Result. A single
    ''' routine serving all four handlers must take AsyncCompletedEventArgs and cast e to the
    ''' concrete class before reading Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub LogoutNewIDCompletedEventHandler(ByVal sender As Object, ByVal e As LogoutNewIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://localhost/ST4WsRouter")>  _
    Partial Public Class Authentication
    End Class
    
    ''' <summary>
    ''' Holds the outcome of one LoginIpBrowser call. The base class keeps the error, the cancel
    ''' flag and the user state, and this class adds only the reply array and a typed view of its
    ''' first element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoginIpBrowserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Suppose Error is Nothing and Cancelled is False. Then a Nothing array makes Result throw
        ''' NullReferenceException and an empty array makes it throw IndexOutOfRangeException, so
        ''' whoever creates this object must supply at least one slot for a successful call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly. exception, cancelled and userState go
        ''' straight to the base class and are not stored in this class, so Error, Cancelled and
        ''' UserState are all answered by the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' VB requires a call to MyBase.New to be the first statement of a constructor, so it
            ' cannot be moved below the field assignment.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read repeats the failure check and the cast, and returns the same array instance. A
        ''' handler that changes an element of it will see that change on its next read of Result.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                ' RaiseExceptionIfNecessary is Protected in AsyncCompletedEventArgs, so handlers
                ' cannot call it themselves. Placing it in this getter makes every read of Result
                ' enforce the failure check.
                Me.RaiseExceptionIfNecessary()
                ' CType to String() is a reference cast here. A stored String() of three elements
                ' comes back as that same three-element array, while an Object() holding three
                ' strings is not a String() and throws InvalidCastException.
                Return CType(Me.results(0), String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one LoginIpBrowserNew call, built the same way as the LoginIpBrowser class
    ''' above: the reply array is held as given and only its first slot is exposed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoginIpBrowserNewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Set once by the constructor and never reassigned, and no member of this class writes
        ''' into it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns Nothing whenever the first slot holds Nothing, so the handler must test the
        ''' result before taking its Length.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Throws InvalidCastException if the first slot holds a single String instead of
                ' an array; a lone "abc" is not wrapped into a one-element array.
                Return CType(Me.results(0), String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one LoginIp call. The reply is exposed as a String() through Result, and
    ''' everything else a handler reads, such as Error, Cancelled and UserState, comes from the base
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoginIpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index 0 of this array is ever read. A reply with two slots, for example an array
        ''' plus a status value, would have its second slot silently ignored.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result is not cached: two reads run the check and the cast twice, and both reads throw
        ''' if the call failed.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary()
                ' The returned array is the stored object itself, not a copy, so a handler that
                ' passes it on shares it with every later reader of this Result.
                Return CType(Me.results(0), String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one Login call, with the same String() Result as the other login classes. The
    ''' constructor is Friend, so code outside this assembly receives instances but cannot create
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values. The constructor accepts a length of zero, and the problem only
        ''' surfaces later, when Result indexes slot 0 on a call that succeeded.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The arguments are not checked here. A Nothing results array combined with a Nothing
        ''' exception is accepted, and the fault only surfaces when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String()
            Get
                ' When Cancelled is True this throws InvalidOperationException even if a reply
                ' array was stored, so a cancelled call never yields data.
                Me.RaiseExceptionIfNecessary()
                ' For a stored String() such as {"a", "b"} the handler gets that array with Length
                ' 2; for Nothing in slot 0 it gets Nothing.
                Return CType(Me.results(0), String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one LoginNew call, with the same construction and String() Result as the
    ''' Login class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoginNewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The property is read-only, so handlers cannot replace the reply, but they can still
        ''' change elements of the array it returns.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary()
                ' This is a reference cast to String(). A String() stored in slot 0 is returned
                ' as-is, and anything else other than Nothing throws InvalidCastException when
                ' Result is read.
                Return CType(Me.results(0), String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one Logout call. Unlike the login classes, Result is a Boolean, which is a
    ''' value type and can never be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogoutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same Friend constructor as the login classes. The Boolean reply is still stored as an
        ''' Object inside the array and is only converted when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Because Boolean is a value type, a missing reply cannot show up as Nothing; it shows up
        ''' as False.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary()
                ' CType from Object to Boolean uses the run-time conversion helpers. Nothing gives
                ' False, 0 gives False and 2 gives True; the string "True" gives True, and a
                ' string such as "ok" throws InvalidCastException.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one LogoutHB call, with the same Boolean Result and conversion as the Logout
    ''' class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogoutHBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary()
                ' A stored Boolean True is returned as True with nothing more than unboxing. The
                ' conversion rules only matter when the stored value is of some other type.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one LogoutNew call, with the same Boolean Result as the other logout classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogoutNewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result after a cancelled call throws instead of returning False, so a handler
        ''' cannot use False alone to mean that the call did not go through.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary()
                ' String replies are matched without regard to letter case, so a stored "TRUE"
                ' reads as True and a stored "false" reads as False.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one LogoutNewID call, identical in shape to the other three logout classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogoutNewIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary()
                ' Any nonzero number converts to True, so a stored Double 0.5 reads as True and
                ' 0.0 reads as False.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one LoginHB call, with a String() Result read from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoginHBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the LoginHB reply. As in the other classes here, the array is kept exactly as it
        ''' was passed in.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns a reference to the stored array. Nothing in slot 0 comes back as Nothing, not as
        ''' an empty array.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one LoginXML call. Result is a String() like in the other login classes, and
    ''' nothing here inspects or parses its contents.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoginXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary()
                ' A stored String() of length 0 comes back as an empty array, which a handler must
                ' not index.
                Return CType(Me.results(0), String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one LoginHomeBroker call, with the same String() Result and construction as
    ''' the other login classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoginHomeBrokerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The typed result is computed on every access, with no backing copy kept.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one ObterAutorizacaoParaRendaFixa call. Unlike the login classes, its Result
    ''' is a single String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObterAutorizacaoParaRendaFixaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result reads slot 0 as a single String, whereas the login classes read the same slot as
        ''' a String().
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns Nothing when slot 0 holds Nothing, so calling a member such as Length or Trim on
        ''' the result needs a prior check.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' CType from Object to String uses the same run-time conversion as CStr: 42
                ' becomes "42", a Boolean True becomes "True", and Nothing stays Nothing.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one ObterAutorizacaoParaClubesFundos call, built and read exactly like the
    ''' ObterAutorizacaoParaRendaFixa class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObterAutorizacaoParaClubesFundosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' A stored String() is not turned into a single String; it makes reading Result
                ' throw InvalidCastException.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class
    
End Namespace

Namespace routing
    
    ''' <summary>
    ''' Handlers for the routing service follow the same rule: read e.Error and e.Cancelled before
    ''' e.Result, since Result throws when either is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub AlteraOfertaCompletedEventHandler(ByVal sender As Object, ByVal e As AlteraOfertaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub AlteraOrdemCompletedEventHandler(ByVal sender As Object, ByVal e As AlteraOrdemCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub AlteraOrdemStopCompletedEventHandler(ByVal sender As Object, ByVal e As AlteraOrdemStopCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub AlteraPedOfertaPubCompletedEventHandler(ByVal sender As Object, ByVal e As AlteraPedOfertaPubCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub AssociaPDFOfertaCompletedEventHandler(ByVal sender As Object, ByVal e As AssociaPDFOfertaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub CancelaOrdemAgendadaCompletedEventHandler(ByVal sender As Object, ByVal e As CancelaOrdemAgendadaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub CancelaOrdemCompletedEventHandler(ByVal sender As Object, ByVal e As CancelaOrdemCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub CancelaOrdemStopCompletedEventHandler(ByVal sender As Object, ByVal e As CancelaOrdemStopCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub DesvalidaPedOfertaPubCompletedEventHandler(ByVal sender As Object, ByVal e As DesvalidaPedOfertaPubCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ExcluiOfertaCompletedEventHandler(ByVal sender As Object, ByVal e As ExcluiOfertaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ExcluiPedOfertaPubCompletedEventHandler(ByVal sender As Object, ByVal e As ExcluiPedOfertaPubCompletedEventArgs)
    
    ''' <summary>
    ''' GetAssessores handlers receive a single String, converted by CStr from slot 0 of the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetAssessoresCompletedEventHandler(ByVal sender As Object, ByVal e As GetAssessoresCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetContEmprestimoCompletedEventHandler(ByVal sender As Object, ByVal e As GetContEmprestimoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetCustAberAssCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustAberAssCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetCustAberCliBMFCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustAberCliBMFCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetCustAberCliCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustAberCliCompletedEventArgs)
    
    ''' <summary>
    ''' GetCustodiaPapelClienteBMF handlers read a String from e.Result, and that String is Nothing
    ''' when slot 0 of the reply held Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetCustodiaPapelClienteBMFCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustodiaPapelClienteBMFCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetCustodiaPapelClienteCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustodiaPapelClienteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetCustodiaPapelClienteTravaCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustodiaPapelClienteTravaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetCustodiaPapelCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustodiaPapelCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetDadosPapelCompletedEventHandler(ByVal sender As Object, ByVal e As GetDadosPapelCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetDetalhesOrdemCompletedEventHandler(ByVal sender As Object, ByVal e As GetDetalhesOrdemCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetDicionarioPapelCompletedEventHandler(ByVal sender As Object, ByVal e As GetDicionarioPapelCompletedEventArgs)
    
    ''' <summary>
    ''' GetExecucoesCliente handlers get a String produced by CStr, so a numeric reply arrives
    ''' already formatted as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetExecucoesClienteCompletedEventHandler(ByVal sender As Object, ByVal e As GetExecucoesClienteCompletedEventArgs)
    
    ''' <summary>
    ''' GetExecucoesDiaCliente has its own event data type, separate from the GetExecucoesCliente
    ''' one. A method declared for one cannot be bound to the other's delegate, even though both
    ''' Results are String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetExecucoesDiaClienteCompletedEventHandler(ByVal sender As Object, ByVal e As GetExecucoesDiaClienteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetExecucoesOrdemCompletedEventHandler(ByVal sender As Object, ByVal e As GetExecucoesOrdemCompletedEventArgs)
    
    ''' <summary>
    ''' GetExtrato handlers receive the statement as one String taken from slot 0 of the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetExtratoCompletedEventHandler(ByVal sender As Object, ByVal e As GetExtratoCompletedEventArgs)
    
    ''' <summary>
    ''' GetFatura handlers receive one String, and the event data exposes no other reply value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetFaturaCompletedEventHandler(ByVal sender As Object, ByVal e As GetFaturaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetFinanceiroDisponivelClienteCompletedEventHandler(ByVal sender As Object, ByVal e As GetFinanceiroDisponivelClienteCompletedEventArgs)
    
    ''' <summary>
    ''' GetFinanceiroDisponivelRetirada handlers receive a String() reply that may be Nothing, so
    ''' they must check it before taking its Length.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetFinanceiroDisponivelRetiradaCompletedEventHandler(ByVal sender As Object, ByVal e As GetFinanceiroDisponivelRetiradaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetItemOfertaCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemOfertaCompletedEventArgs)
    
    ''' <summary>
    ''' GetItemPDFOferta handlers receive a String that CStr produced from whatever slot 0 holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetItemPDFOfertaCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemPDFOfertaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetItemPedOfertaCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemPedOfertaCompletedEventArgs)
    
    ''' <summary>
    ''' GetLimiteBmfQuantitativos handlers receive a String(). The array is the stored instance and
    ''' is shared with any other reader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetLimiteBmfQuantitativosCompletedEventHandler(ByVal sender As Object, ByVal e As GetLimiteBmfQuantitativosCompletedEventArgs)
    
    ''' <summary>
    ''' GetLimiteBmfQuantitativoseFinanceiro handlers also receive a String(), but through a
    ''' separate event data type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetLimiteBmfQuantitativoseFinanceiroCompletedEventHandler(ByVal sender As Object, ByVal e As GetLimiteBmfQuantitativoseFinanceiroCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetOfertasCompletedEventHandler(ByVal sender As Object, ByVal e As GetOfertasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetOfertasPubCompletedEventHandler(ByVal sender As Object, ByVal e As GetOfertasPubCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetOrdensCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrdensCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetOrdensAgendadaCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrdensAgendadaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetOrdensShortCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrdensShortCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetOrdensStopCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrdensStopCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetPedEmprestimoCompletedEventHandler(ByVal sender As Object, ByVal e As GetPedEmprestimoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetPedidoOfertaCompletedEventHandler(ByVal sender As Object, ByVal e As GetPedidoOfertaCompletedEventArgs)
    
    ''' <summary>
    ''' GetResultOfertas handlers receive GetResultOfertasCompletedEventArgs, whose Result is a
    ''' single String produced by CStr from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetResultOfertasCompletedEventHandler(ByVal sender As Object, ByVal e As GetResultOfertasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetResumoOrdemCompletedEventHandler(ByVal sender As Object, ByVal e As GetResumoOrdemCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetResumoOrdemBmfCompletedEventHandler(ByVal sender As Object, ByVal e As GetResumoOrdemBmfCompletedEventArgs)
    
    ''' <summary>
    ''' The GetSaldo handler gets its reply as String(), not String, so it must handle Nothing and
    ''' arrays of any length.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetSaldoCompletedEventHandler(ByVal sender As Object, ByVal e As GetSaldoCompletedEventArgs)
    
    ''' <summary>
    ''' GetSaldoBMF handlers get a String(). A stored array of another element type makes reading
    ''' e.Result throw InvalidCastException inside the handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetSaldoBMFCompletedEventHandler(ByVal sender As Object, ByVal e As GetSaldoBMFCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetSaldoDisponivelClienteCompletedEventHandler(ByVal sender As Object, ByVal e As GetSaldoDisponivelClienteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetSnapshotOrdensCompletedEventHandler(ByVal sender As Object, ByVal e As GetSnapshotOrdensCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetStatusRoteadorCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusRoteadorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetStatusRoteadorBmfCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusRoteadorBmfCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetStatusRoteadorMsgCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusRoteadorMsgCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetStatusRoteadorBmfMsgCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusRoteadorBmfMsgCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetStatusRoteadorMsgLoginCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusRoteadorMsgLoginCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetStatusRoteadorBmfMsgLoginCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusRoteadorBmfMsgLoginCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetSubContasCompletedEventHandler(ByVal sender As Object, ByVal e As GetSubContasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetSubContasCompactadoCompletedEventHandler(ByVal sender As Object, ByVal e As GetSubContasCompactadoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetSubContasAssOrdCompletedEventHandler(ByVal sender As Object, ByVal e As GetSubContasAssOrdCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetSubContasShortCompletedEventHandler(ByVal sender As Object, ByVal e As GetSubContasShortCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetTimeCompletedEventHandler(ByVal sender As Object, ByVal e As GetTimeCompletedEventArgs)
    
    ''' <summary>
    ''' GetTravas handlers receive a single String produced by CStr from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetTravasCompletedEventHandler(ByVal sender As Object, ByVal e As GetTravasCompletedEventArgs)
    
    ''' <summary>
    ''' GetVencOpc handlers receive a single String, and nothing in the event data splits or checks
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetVencOpcCompletedEventHandler(ByVal sender As Object, ByVal e As GetVencOpcCompletedEventArgs)
    
    ''' <summary>
    ''' The GetWsVersion handler gets an Integer array; this namespace defines no meaning for its
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetWsVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetWsVersionCompletedEventArgs)
    
    ''' <summary>
    ''' Event data for one completed asynchronous call whose reply is a single String.
    ''' DebuggerStepThrough makes the debugger step over these members. DesignerCategory("code")
    ''' makes Visual Studio open the file as code rather than in the component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResultadoOfertaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values in the order they were handed to the constructor. This class reads only
        ''' index 0 and never writes to the array after the constructor.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create these objects; handlers receive them
        ''' and never build them. A non-Nothing exception marks a failed call and cancelled True
        ''' marks a cancelled one. userState is returned unchanged as UserState, so a handler can
        ''' tell apart several calls that are in flight at once.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor has to receive exception and cancelled, because Error,
            ' Cancelled and RaiseExceptionIfNecessary all read what it stores.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept, not copied, so a change the creator makes to that array
            ' later shows through Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Check Error and Cancelled first, or read this inside a Try, because the getter throws
        ''' for a failed or cancelled call instead of returning Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' This call must stay before the index on the next line. When the call failed it
                ' throws a TargetInvocationException whose inner exception is Error, and when the
                ' call was cancelled it throws an InvalidOperationException, so a failed or
                ' cancelled reply is never handed out as data. If the index ran first and results
                ' were Nothing or empty, the handler would get a NullReferenceException or
                ' IndexOutOfRangeException instead of the real cause.
                Me.RaiseExceptionIfNecessary()
                ' Only the first element of results is read, and any further elements are ignored.
                ' CStr of Nothing gives Nothing, so a reply with no value reaches the handler as
                ' Nothing and must be checked for. With Option Strict Off, CStr also converts a
                ' non-string value, such as a number, instead of failing.
                Return CStr(Me.results(0))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same String reply as the class above: the first element only, with the failure check run
    ''' first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetResultOfertasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Set once in the constructor and read only by Result, at index 0. A reply with extra
        ''' slots keeps them here, but they are never exposed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No argument is validated. Whether a successful reply has a slot 0 is left to whoever
        ''' constructs the object, and a mistake shows up only when a handler reads Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' CStr formats numbers with the current culture. A stored Double 1.5 can come back
                ' as "1,5" under a culture that uses a comma as the decimal separator, so a
                ' handler that parses it must use the same culture.
                Return CStr(Me.results(0))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The PDF item is typed String here, not Byte(), so the handler receives text and any decoding
    ''' is its own job.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetItemPDFOfertaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' A String in slot 0 is returned unchanged. A Byte() stored there is not turned
                ' into text, and CStr of it throws InvalidCastException when Result is read.
                Return CStr(Me.results(0))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The client's executions arrive as one String; this class does no parsing or splitting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetExecucoesClienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply exactly as the constructor received it, and only slot 0 matters to
        ''' Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' A stored Char() is handled differently: CStr turns it into a String of those
                ' characters instead of throwing.
                Return CStr(Me.results(0))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The same single-String shape as the class above; the two differ only in which call
    ''' completed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetExecucoesDiaClienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, identical to the GetExecucoesCliente one: the three status arguments
        ''' go to the base class and the reply array is kept by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' A Date stored in slot 0 is formatted by CStr as text rather than returned as a
                ' Date, so the handler always gets a String here.
                Return CStr(Me.results(0))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike most classes here, Result is a String array, so both Nothing and a zero-length array
    ''' are possible replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSaldoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the whole String() reply. For a reply {"x", "y"}, this field is a one-slot
        ''' array whose item is that two-element array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary()
                ' CType to String() does not convert element by element. The stored object must
                ' already be a String array or Nothing, or this getter throws
                ' InvalidCastException; that happens when Result is read, not when the call
                ' completed. Check for Nothing and for the array length before indexing into the
                ' reply.
                Return CType(Me.results(0), String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same String() contract as the GetSaldo class above: the reply must arrive as a String array
    ''' or Nothing, or reading Result throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSaldoBMFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Nothing in slot 0 passes the cast and is returned as Nothing. An Integer()
                ' stored there throws InvalidCastException rather than being converted to strings.
                Return CType(Me.results(0), String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This BMF custody reply is a single String, while the BMF balance reply above is an array; a
    ''' handler shared between them cannot treat both the same way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustodiaPapelClienteBMFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' CStr of a stored String() throws InvalidCastException. If this reply ever
                ' arrived in the array shape that GetSaldoBMF uses, reading Result would fail
                ' instead of returning the array's first element.
                Return CStr(Me.results(0))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The invoice arrives as a single String; the only check made before returning it is the
    ''' failure-or-cancel check in the getter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFaturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' A stored Boolean False becomes the text "False" and not Nothing.
                Return CStr(Me.results(0))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The list of advisors comes back as one String, not an array; any splitting is up to the
    ''' handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAssessoresCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' A stored Integer 7 comes back as "7", so a handler cannot tell from Result alone
                ' whether the reply was sent as a number or as text.
                Return CStr(Me.results(0))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The statement is returned as one String; an empty reply shows up as Nothing only if the
    ''' first element was Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetExtratoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' If slot 0 holds a type that has no string conversion, such as an array other
                ' than Char(), CStr throws InvalidCastException here instead of returning Nothing.
                Return CStr(Me.results(0))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One String per completed call; a second call needs its own event data, because this object
    ''' holds one reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTravasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' The check runs on every read. A handler that reads Result twice for a failed
                ' call gets an exception both times, and Result never turns into Nothing after the
                ' first throw.
                Me.RaiseExceptionIfNecessary()
                Return CStr(Me.results(0))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Options expiries come back as one String, read from the first element only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVencOpcCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns the text from slot 0 exactly as CStr made it, and nothing here splits or
                ' checks that text.
                Return CStr(Me.results(0))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one InsereLogAdministrativo completion. Its Result, like most in this
    ''' namespace, is a single String taken from slot 0 with CStr after the failure check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsereLogAdministrativoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stays as the constructor received it, and this class never resizes or rewrites it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' A stored Nothing passes through CStr as Nothing. A handler comparing the reply
                ' with a known value should use the = operator or the shared String.Equals, not an
                ' instance method called on the reply.
                Return CStr(Me.results(0))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is String(), so the handler must check the length before reading any position.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLimiteBmfQuantitativosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the stored String() itself, so later readers share the same instance. A handler
        ''' that needs a private copy must clone it.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same String() contract as the class above; the two are separate types so each completed
    ''' event carries its own type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLimiteBmfQuantitativoseFinanceiroCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result exposes the whole array, and nothing in this class defines which position holds
        ''' which figure.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The withdrawal balance is a String array; the cast fails if the stored reply is a single
    ''' String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFinanceiroDisponivelRetiradaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Nothing in slot 0 is returned as Nothing, so Result.Length in a handler throws
                ' NullReferenceException unless the result is checked first.
                Return CType(Me.results(0), String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The version reply is an Integer array, the only non-string result in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetWsVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' As in every event data class here, the constructor stores the reply array and hands
        ''' everything else to the base class; there is no separate path for the Integer() reply.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns an Integer() or Nothing. A handler comparing versions must check Length before
        ''' reading any position; for example, reading index 2 of a two-element array throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public ReadOnly Property Result() As Integer()
            Get
                Me.RaiseExceptionIfNecessary()
                ' The same cast rule applies with Integer(). The stored object must be an Integer
                ' array or Nothing; a String array or a Long array is not converted and throws
                ' InvalidCastException here. The length of the array is not checked in this class.
                Return CType(Me.results(0), Integer())
            End Get
        End Property
    End Class
    
End Namespace
