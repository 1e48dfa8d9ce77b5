' Stores, reads and clears JWT tokens keyed by a file id by sending a "token" record to host
' programs through one clsDmsData instance created in the constructor. Each method rebuilds that
' same named record, fills it by field number, awaits the program call, and then either reads the
' reply or discards it.
Imports Navigator.Packages.Authentication.Jwt
Imports Navigator.Packages.Authentication.Jwt.Models

Public Class QmJwtTokenRepository
    Implements IJwtTokenRepository

    Private ReadOnly _dms As clsDmsData

    Public Sub New()
        _dms = New clsDmsData()
    End Sub

    Public Async Function CreateTokenAsync(fileId As String, token As JwtToken) As Task(Of String) Implements IJwtTokenRepository.CreateTokenAsync

        With _dms
            .CreateRecordOnly("token")
            .set_data("token", 1, 0, 0, fileId)
            .set_data("token", 2, 0, 0, token.AccessToken)
                .set_data("token", 3, 0, 0, token.Expires)
                ' The reply replaces the sent record, so the value returned below comes from field
                ' 2 of the program's reply.
                .set_record("token", Await _dms.CallProgAsync("WIN.SET.JWT.TOKEN", _dms.get_record("token")))

                Return _dms.get_data("token", 2, 0, 0)
            End With

    End Function

    Public Async Function RetrieveTokenAsync(fileId As String) As Task(Of JwtToken) Implements IJwtTokenRepository.RetrieveTokenAsync

        With _dms
                .CreateRecordOnly("token")
                .set_data("token", 1, 0, 0, fileId)
                .set_record("token", Await _dms.CallProgAsync("WIN.GET.JWT.TOKEN", _dms.get_record("token")))

                ' A reply whose field 1 is "0" means no stored token. Otherwise the reply holds
                ' the access token in field 1 and the expiry in field 2, a different layout from
                ' the one sent to WIN.SET.JWT.TOKEN.
                If _dms.get_data("token", 1, 0, 0) = "0" Then
                    Return Nothing
                Else
                    Return New JwtToken() With {.AccessToken = _dms.get_data("token", 1, 0, 0), .Expires = _dms.get_data("token", 2, 0, 0)}
                End If

            End With

    End Function

    Public Async Function DeleteTokenAsync(fileId As String) As Task(Of Boolean) Implements IJwtTokenRepository.DeleteTokenAsync

        With _dms
                .CreateRecordOnly("token")
                .set_data("token", 1, 0, 0, fileId)
                ' Sends blank fields 3 and 4 to the same program used to set a token. The reply is
                ' not read, and True is returned whatever it holds.
                .set_data("token", 3, 0, 0, String.Empty)
                .set_data("token", 4, 0, 0, String.Empty)
                Await _dms.CallProgAsync("WIN.SET.JWT.TOKEN", _dms.get_record("token"))

                Return True
            End With

    End Function

    Public Async Function UpdateTokenAsync(fileId As String, token As JwtToken) As Task(Of Boolean) Implements IJwtTokenRepository.UpdateTokenAsync
        With _dms
            .CreateRecordOnly("token")
            .set_data("token", 1, 0, 0, fileId)
            .set_data("token", 2, 0, 0, token.AccessToken)
            .set_data("token", 3, 0, 0, token.Expires)
            Await _dms.CallProgAsync("WIN.SET.JWT.TOKEN", _dms.get_record("token"))

            Return True
        End With
    End Function

End Class
