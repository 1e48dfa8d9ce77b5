''' <summary>
''' Declares a public class named fasdf that has no members.
''' </summary>
Public Class fasdf

End Class
