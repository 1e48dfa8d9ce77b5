' A name/value pair whose value can be any object, mapped by XmlSerializer into the service's own
' XML namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.cfhdocmail
	
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.cfhdocmail.com/LiveAutoAPI/")>  _
	Public Class ExtendedProperty
        Inherits Object
		
		Public PropertyName As String
		
		Public PropertyValue As Object
		
	End Class
	
End Namespace
