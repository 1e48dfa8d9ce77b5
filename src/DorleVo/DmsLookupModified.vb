''' <summary>
''' Overrides CommitChange only to call straight through to the DmsLookup base version.
''' </summary>
Public Class DmsLookupModified
    Inherits DmsLookup

    Protected Overrides Sub CommitChange()
        MyBase.CommitChange()
    End Sub
End Class
