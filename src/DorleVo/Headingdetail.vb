''' <summary>
''' Holds a heading's text, width and horizontal alignment as three settable values. Each accessor
''' only reads or writes its own backing field. Any exception is logged through clsDmsData.LogError
''' with a message naming the property, and is not passed on to the caller.
''' </summary>
Public Class Headingdetail

    Private m_text As String

    Private m_width As Integer

    Private m_justification As HorizontalAlignment

    Public Property text() As String

        Get
            Try
                Return Me.m_text
            Catch ex As Exception
                clsDmsData.LogError("DmsTable_text - Error: " & ex.Message)
                ' After a logged failure the getter returns Nothing, which a String caller
                ' receives as a null reference.
                Return Nothing
            End Try
        End Get
        Set(ByVal Value As String)
            Try
                Me.m_text = Value
            Catch ex As Exception
                clsDmsData.LogError("DmsTable_text - Error: " & ex.Message)
            End Try
        End Set

    End Property

    Public Property width() As Integer

        Get
            Try
                Return Me.m_width
            Catch ex As Exception
                clsDmsData.LogError("DmsTable_width - Error: " & ex.Message)
                ' Nothing converts to 0 for an Integer, so a failed read cannot be told apart from
                ' a zero width.
                Return Nothing
            End Try
        End Get
        Set(ByVal Value As Integer)
            Try
                Me.m_width = Value
            Catch ex As Exception
                clsDmsData.LogError("DmsTable_width - Error: " & ex.Message)
            End Try
        End Set

    End Property

    Public Property justification() As HorizontalAlignment

        Get
            Try
                Return Me.m_justification
            Catch ex As Exception
                clsDmsData.LogError("DmsTable_justification - Error: " & ex.Message)
                ' Here Nothing becomes the enum's zero value, so a failed read returns that
                ' alignment rather than an error.
                Return Nothing
            End Try
        End Get
        Set(ByVal Value As HorizontalAlignment)
            Try
                Me.m_justification = Value
            Catch ex As Exception
                clsDmsData.LogError("DmsTable_justification - Error: " & ex.Message)
            End Try
        End Set

    End Property

End Class
