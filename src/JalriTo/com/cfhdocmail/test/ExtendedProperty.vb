' Holds one name and value pair, which XmlSerializer maps to an XML type in the service namespace.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.cfhdocmail.test

    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.cfhdocmail.com/LiveAutoAPI/")> _
    Public Class ExtendedProperty

        Public PropertyName As String

        ''' <summary>
        ''' Typed as Object, so it can hold a value of any type.
        ''' </summary>
        Public PropertyValue As Object
    End Class

End Namespace
