Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace gov.ca.boe.testefile
    
    ''' <summary>
    ''' Callback signature for when the asynchronous filing period lookup finishes; its outcome
    ''' arrives in e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4918")>  _
    Public Delegate Sub getFilingPeriodCompletedEventHandler(ByVal sender As Object, ByVal e As getFilingPeriodCompletedEventArgs)
    
    ''' <summary>
    ''' Same shape for the sub-location lookup, with its own event-args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4918")>  _
    Public Delegate Sub getSubLocationsCompletedEventHandler(ByVal sender As Object, ByVal e As getSubLocationsCompletedEventArgs)
    
End Namespace
