''' <summary>
''' Exception whose base message holds the error text, with an optional separate navigator message
''' beside it.
''' </summary>
Public Class CTMException 
    Inherits Exception
	''' <summary>
	''' Stays Nothing when the single-argument constructor is used.
	''' </summary>
	Public NavigatorMessage As String
	Public Sub New(ByVal ErrorMessage As String)
		MyBase.New(ErrorMessage)
	End Sub
	Public Sub New(ByVal ErrorMessage As String, ByVal NavigatorMessage As String)
		MyBase.New(ErrorMessage)
		Me.NavigatorMessage = NavigatorMessage
	End Sub
End Class
