' Declares the event-handler delegate types for the completion events of five asynchronous web
' service operations. Each handler receives the sender and that operation's own
' completed-event-args type, whose members are read to get the outcome.
Option Strict On
Option Explicit On


Namespace ExecController
    
    ''' <summary>
    ''' A subscriber matching this signature runs when a HelloWorld call finishes. The other four
    ''' delegates follow the same sender-plus-args pattern for their operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub HelloWorldCompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorldCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub RegisterLicenceCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterLicenceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CheckLicenceCompletedEventHandler(ByVal sender As Object, ByVal e As CheckLicenceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CheckServerLicenceCompletedEventHandler(ByVal sender As Object, ByVal e As CheckServerLicenceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CheckServiceStatusCompletedEventHandler(ByVal sender As Object, ByVal e As CheckServiceStatusCompletedEventArgs)
    
End Namespace
