' Plain holder for two string properties, GlassesTrade and GlassesAdjusted, with no logic.
Imports System.Xml.Serialization

Public Class Glasses

    Property GlassesTrade As String

    Property GlassesAdjusted As String

End Class
