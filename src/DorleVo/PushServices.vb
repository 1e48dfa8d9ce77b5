''' <summary>
''' Holds the one push-channel client of the program: Sub Main creates it, login restarts it with the
''' session's address and logout stops it.
''' </summary>
Public Module PushServices

    Public Property Push As WsPushManager

End Module
