' Declares the callback signatures that a SOAP web service client uses to report the end of its
' asynchronous calls, with one delegate per remote operation. A caller attaches a method with the
' matching signature to that operation's completion event and starts the asynchronous call. When
' the call finishes, the handler receives the sender plus an event-args object for that operation.
' Option Strict Off permits implicit narrowing and late binding here, while Option Explicit On
' still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace routing
    
    ''' <summary>
    ''' Every handler below gets the raising object as sender and an operation-specific e. The
    ''' operation name in each delegate and its args type ties the two to one remote call, so
    ''' renaming one side alone breaks the pairing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetZipDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetZipDataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub InsereLogAdministrativoCompletedEventHandler(ByVal sender As Object, ByVal e As InsereLogAdministrativoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub InsereOfertaCompletedEventHandler(ByVal sender As Object, ByVal e As InsereOfertaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub InsereOfrEmprestimoCompletedEventHandler(ByVal sender As Object, ByVal e As InsereOfrEmprestimoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub InsereOrdemAgendadaCompletedEventHandler(ByVal sender As Object, ByVal e As InsereOrdemAgendadaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub InsereOrdemCompletedEventHandler(ByVal sender As Object, ByVal e As InsereOrdemCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub InsereOrdemStopCompletedEventHandler(ByVal sender As Object, ByVal e As InsereOrdemStopCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub InsereOrdemTravasCompletedEventHandler(ByVal sender As Object, ByVal e As InsereOrdemTravasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub InserePedOfertaPubCompletedEventHandler(ByVal sender As Object, ByVal e As InserePedOfertaPubCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ResultadoOfertaCompletedEventHandler(ByVal sender As Object, ByVal e As ResultadoOfertaCompletedEventArgs)
    
    ''' <summary>
    ''' Unlike the others, this handler takes plain AsyncCompletedEventArgs, which carries only
    ''' Error, Cancelled and UserState, so SetIntegrador hands no result value to its handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub SetIntegradorCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' The args types here and in the next delegate differ, so a handler written for one of these
    ''' two validations cannot be attached to the other's event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ValidaLimPedOfrPubCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaLimPedOfrPubCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ValidaPedOfertaPubCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaPedOfertaPubCompletedEventArgs)
    
End Namespace
