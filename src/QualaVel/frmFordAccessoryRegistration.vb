''' <summary>
''' Declares the form class with an empty body, so it adds no behaviour.
''' </summary>
Public Class frmFordAccessoryRegistration
End Class
