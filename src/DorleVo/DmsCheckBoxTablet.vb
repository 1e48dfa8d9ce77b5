''' <summary>
''' The touch-screen check box: a DmsCheckBox drawn for tablets, bound to its field in the same way.
''' </summary>
Public Class DmsCheckBoxTablet
    Inherits DmsCheckBox

End Class
