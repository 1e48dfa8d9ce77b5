''' <summary>
''' Declares the frmBlackBackground form with no code of its own.
''' </summary>
Public Class frmBlackBackground

End Class
