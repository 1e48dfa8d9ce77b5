''' <summary>
''' The accessory registration form of supplier 1, opened from the unregistered accessories list.
''' Like its supplier 2 sibling (frmFordAccessoryRegistration), it holds no code of its own beyond
''' its layout.
''' </summary>
Public Class frmRTCAccessoryRegistration
End Class
