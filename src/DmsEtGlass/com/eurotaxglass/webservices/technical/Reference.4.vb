' Declares the callback signature that handlers use to receive notification when an asynchronous
' technical specification request completes.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.technical
    
    ''' <summary>
    ''' Handlers get the sending object and its completion event arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetTechnicalSpecificationCompletedEventHandler(ByVal sender As Object, ByVal e As GetTechnicalSpecificationCompletedEventArgs)
End Namespace
