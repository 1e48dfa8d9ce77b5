' Carries a string-keyed dictionary of values as the payload of an event.
Imports System.Net.Http

Public Class JsonEventArgs
    Inherits EventArgs
    Public Property Json As New Generic.Dictionary(Of String, Object)
    Public Sub New(ByVal data As Generic.Dictionary(Of String, Object))
        Json = data
    End Sub
End Class
