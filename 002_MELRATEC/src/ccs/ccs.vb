' Declares the callback signatures that subscribers attach to completion events of asynchronous
' web service calls in the ccs namespace. Each handler receives the sender and an event-args
' object. Eight of the nine delegates take an operation-specific args type, whose contents are
' defined elsewhere. UpOnlineTime takes the base AsyncCompletedEventArgs, which carries only
' error, cancellation and user-state information.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Namespace ccs
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ChkVersionCompletedEventHandler(ByVal sender As Object, ByVal e As ChkVersionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub Login1CompletedEventHandler(ByVal sender As Object, ByVal e As Login1CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SqlSelectCompletedEventHandler(ByVal sender As Object, ByVal e As SqlSelectCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SqlUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As SqlUpdateCompletedEventArgs)
    
    ''' <summary>
    ''' This delegate differs from UpOnlineTimeCompletedEventHandler below: it receives
    ''' UpOnlineTime1CompletedEventArgs rather than the base args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub UpOnlineTime1CompletedEventHandler(ByVal sender As Object, ByVal e As UpOnlineTime1CompletedEventArgs)
    
    ''' <summary>
    ''' This is the only handler here typed with the base AsyncCompletedEventArgs, so subscribers
    ''' can read Error, Cancelled and UserState but get no operation-specific args object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub UpOnlineTimeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub UploadFileCompletedEventHandler(ByVal sender As Object, ByVal e As UploadFileCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub UserEditPwdCompletedEventHandler(ByVal sender As Object, ByVal e As UserEditPwdCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub UserLoginCompletedEventHandler(ByVal sender As Object, ByVal e As UserLoginCompletedEventArgs)
    
End Namespace
