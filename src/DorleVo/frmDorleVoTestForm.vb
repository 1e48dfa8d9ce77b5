''' <summary>
''' An empty form class that declares no members of its own.
''' </summary>
Public Class frmDorleVoTestForm

End Class
