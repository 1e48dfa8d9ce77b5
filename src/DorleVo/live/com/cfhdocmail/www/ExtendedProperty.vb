' Holds one named property whose value can be of any type, mapped by XmlSerializer to an XML type
' in the LiveAutoAPI namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace live.com.cfhdocmail.www
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.cfhdocmail.com/LiveAutoAPI/")>  _
    Public Class ExtendedProperty
        
        Public PropertyName As String
        
        ''' <summary>
        ''' Typed as Object, so XmlSerializer records the value's runtime type in an xsi:type
        ''' attribute.
        ''' </summary>
        Public PropertyValue As Object
    End Class
    
End Namespace
