Option Strict Off
Option Explicit On

Imports System.ComponentModel.Design
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.jangomail.api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
    End Class
    
End Namespace
