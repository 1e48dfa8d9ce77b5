Imports System.Xml

''' <summary>
''' Wrapper class to parse XML returned from garsaTro Webservice
''' </summary>
''' <remarks>Note: garsaTro WebService may be on either the garsaTro Hub Server or the actual garsaTro Server (the
''' bribetor webservice uses the *fo* schema and the bribetorhub webservide uses the *order* schema
''' As of 07 APR 2019, the return xml string has been standardized.</remarks>
Public Class GarsatroResultSet
    Private _raw As String

    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub

    Public Sub New(Xml As String)

        _raw = Xml

    End Sub


    ''' <summary>
    ''' All responses from garsaTro have an error node that is empty unless an error has occurred
    ''' This method checks for the presence of such an error
    ''' </summary>
    ''' <value></value>
    ''' <returns>True if error has been passed back from webservice</returns>
    Public ReadOnly Property IsError As Boolean
        Get

            ' Only the presence of the opening tag is tested; the tag's content is not looked at.
            Return _raw.IndexOf("<ErrorInfo>") > 0

        End Get
    End Property

    Public ReadOnly Property ErrorMessage As String
        Get
            Try
                Dim start As Integer = 0, last As Integer = 0, len As Integer = 0
                Dim value As String = String.Empty

                len = "<ErrorInfo>".Length

                start = _raw.IndexOf("<ErrorInfo>")

                last = _raw.IndexOf("</ErrorInfo>")

                ' Takes the text between the first opening and first closing tag; if either tag is
                ' missing, Substring throws and an empty string is returned.
                value = _raw.Substring(start + len, last - start - len)

                Return value

            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property

    Public ReadOnly Property ErrorCode As String

        Get
            Try
                Dim start As Integer = 0, last As Integer = 0, len As Integer = 0
                Dim value As String = String.Empty

                len = "<ErrorCode>".Length

                start = _raw.IndexOf("<ErrorCode>")

                last = _raw.IndexOf("</ErrorCode>")

                value = _raw.Substring(start + len, last - start - len)

                Return value
            Catch ex As Exception
                WriteDiagnostics("garsaTro_ErrorCode - Error: " & ex.Message)
                ' Unlike ErrorMessage, a missing node gives Nothing here, not an empty string.
                Return Nothing
            End Try
        End Get

    End Property

    Public ReadOnly Property MessageDate As Date
        Get

            Try
                Dim start As Integer = 0, last As Integer = 0, len As Integer = 0
                Dim value As String = String.Empty

                len = "<DateTime>".Length

                start = _raw.IndexOf("<DateTime>")

                last = _raw.IndexOf("</DateTime>")

                Dim revert As String = _raw.Substring(start + len, last - start - len)

                'Get start and end index of the node
                start = revert.IndexOf("'")
                ' Only the text between the first pair of single quotes inside the node is used.
                last = revert.IndexOf("'", start + 1)


                Dim DateTimeString As String = revert.Substring(start + 1, last - (start + 1))


                Dim regionalNumericDate As String = DateTimeString.Split(" ")(0)
                Dim regionalTime As String = DateTimeString.Split(" ")(1)

                Dim regionalDate() As String = regionalNumericDate.Split("-")
                Dim time() As String = regionalTime.Split(":")

                ' Expects "yyyy-MM-dd HH:mm:ss": parts split on "-" and ":" become year, month,
                ' day, hour, minute and second in that order.
                Return New Date(Integer.Parse(regionalDate(0)), Integer.Parse(regionalDate(1)), Integer.Parse(regionalDate(2)), Integer.Parse(time(0)), Integer.Parse(time(1)), Integer.Parse(time(2)))
            Catch ex As Exception
                WriteDiagnostics("garsaTro_MessageDate - Error: " & ex.Message)
                ' Nothing for a Date gives Date.MinValue, so callers get that value on any parse
                ' failure.
                Return Nothing
            End Try

        End Get

    End Property


End Class
