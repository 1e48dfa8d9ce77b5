Imports System.Windows.Forms
''' <summary>
''' Holds the heading text, width and alignment of one list-view column; each value stays at its
''' type default until set.
''' </summary>
Public Class HeadingdetailTablet
    Private m_text As String
    Private m_width As Integer
    Private m_justification As System.Windows.Forms.HorizontalAlignment

    ''' <summary>
    ''' Text is Nothing until it is set.
    ''' </summary>
    Public Property text() As String
        Get
            Try
                Return m_text 'gets called when you read the property value.
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_text - Error: " & ex.Message)
                Return vbNullString
            End Try
        End Get
        Set(ByVal value As String)
            Try
                m_text = value ' used when you set the value of a property.
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_text - Error: " & ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Width is stored as given, with no range check, so zero or negative values pass through
    ''' unchanged.
    ''' </summary>
    Public Property width() As Integer
        Get
            Try
                Return m_width 'gets called when you read the property value.
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_width - Error: " & ex.Message)
                Return 0
            End Try
        End Get
        Set(ByVal value As Integer)
            Try
                m_width = value ' used when you set the value of a property.
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_width - Error: " & ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Alignment defaults to HorizontalAlignment.Left, the enum's zero value, until it is set.
    ''' </summary>
    Public Property justification() As System.Windows.Forms.HorizontalAlignment
        Get
            Try
                Return m_justification 'gets called when you read the property value.
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_justification - Error: " & ex.Message)
                Return HorizontalAlignment.Left
            End Try
        End Get
        Set(ByVal value As System.Windows.Forms.HorizontalAlignment)
            Try
                m_justification = value ' used when you set the value of a property.
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_justification - Error: " & ex.Message)
            End Try
        End Set
    End Property

End Class
