' Holds one named property value, typed as Object, serialized under the remote API's XML
' namespace.
Namespace test.com.cfhdocmail.www
    <System.Xml.Serialization.XmlType([Namespace]:="https://www.cfhdocmail.com/LiveAutoAPI/")> _
    Public Class ExtendedProperty
        Public PropertyName As String
        Public PropertyValue As Object
    End Class
End Namespace
