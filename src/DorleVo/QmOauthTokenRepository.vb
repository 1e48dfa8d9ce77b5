' Saves, fetches and clears OAuth tokens for a file id by filling a "token" record on one
' clsDmsData object and sending it to a backend program: WIN.SET.OAUTH.TOKEN for create, update
' and delete, and WIN.GET.OAUTH.TOKEN for retrieve. Each call first rebuilds the record, writes
' fields, sends it, and in most cases loads the reply back into the same record. The sent record
' and the reply of the get program use different field layouts.
Imports Navigator.Authentication.Oauth2
Imports Navigator.Authentication.Oauth2.Models
Public Class QmOauthTokenRepository
    Implements ITokenRepository

    ''' <summary>
    ''' One record store shared by all four methods; each method recreates the "token" record before
    ''' filling it.
    ''' </summary>
    ReadOnly _dms As New clsDmsData


    Public Async Function CreateTokenAsync(fileId As String, token As AccessToken) As Task(Of String) Implements ITokenRepository.CreateTokenAsync
        ' Sent layout: fileId in field 1, then type, expiry, access token, refresh token and scope
        ' in fields 2 to 6, the same layout UpdateTokenAsync sends.
        _dms.CreateRecordOnly("token")
        _dms.set_data("token", 1, 0, 0, fileId)
        _dms.set_data("token", 2, 0, 0, token.TokenType) 'strTokenType
        _dms.set_data("token", 3, 0, 0, token.ExpiresIn) ' strExpiresIn
        _dms.set_data("token", 4, 0, 0, token.Token) 'strAccessToken 
        _dms.set_data("token", 5, 0, 0, token.RefreshToken) 'strRefreshtoken
        _dms.set_data("token", 6, 0, 0, token.Scope) 'strScope
        _dms.set_record("token", Await _dms.CallProgAsync("WIN.SET.OAUTH.TOKEN", _dms.get_record("token")))
        ' Returns field 2 of the record sent back by the program. On the way out that field held
        ' TokenType.
        Return _dms.get_data("token", 2, 0, 0)
    End Function

    Public Async Function RetrieveTokenAsync(fileId As String) As Task(Of AccessToken) Implements ITokenRepository.RetrieveTokenAsync
        _dms.CreateRecordOnly("token")
        _dms.set_data("token", 1, 0, 0, fileId)
        _dms.set_record("token", Await _dms.CallProgAsync("WIN.GET.OAUTH.TOKEN", _dms.get_record("token")))

        ' A reply with "0" in field 1 or an empty field 3, where the access token sits, is treated
        ' as no stored token.
        If _dms.get_data("token", 1, 0, 0) = "0" OrElse String.IsNullOrEmpty(_dms.get_data("token", 3, 0, 0)) Then
            Return Nothing
        End If
        ' Reply fields sit one place earlier than in the sent record: 1 type, 2 expiry, 3 token, 4
        ' refresh, 5 scope. An empty expiry becomes 0, while other non-numeric text makes
        ' Integer.Parse throw.
        Return New AccessToken With {
            .TokenType = _dms.get_data("token", 1, 0, 0),
            .ExpiresIn = If(String.IsNullOrEmpty(_dms.get_data("token", 2, 0, 0)), 0, Integer.Parse(_dms.get_data("token", 2, 0, 0))),
            .Token = _dms.get_data("token", 3, 0, 0),
            .RefreshToken = _dms.get_data("token", 4, 0, 0),
            .Scope = _dms.get_data("token", 5, 0, 0)
            }
    End Function

    ''' <summary>
    ''' Clears by sending fileId in field 1 and blanks in fields 2 to 6 to the same set program. The reply is discarded
    ''' and True is always returned.
    ''' </summary>
    Public Async Function DeleteTokenAsync(fileId As String) As Task(Of Boolean) Implements ITokenRepository.DeleteTokenAsync
        _dms.CreateRecordOnly("token")
        _dms.set_data("token", 1, 0, 0, fileId)
        _dms.set_data("token", 2, 0, 0, String.Empty) 'strTokenType
        _dms.set_data("token", 3, 0, 0, String.Empty) ' strExpiresIn
        _dms.set_data("token", 4, 0, 0, String.Empty) 'strAccessToken 
        _dms.set_data("token", 5, 0, 0, String.Empty) 'strRefreshToken
        _dms.set_data("token", 6, 0, 0, String.Empty) 'strScope
        Await _dms.CallProgAsync("WIN.SET.OAUTH.TOKEN", _dms.get_record("token"))
        Return True
    End Function

    Public Async Function UpdateTokenAsync(fileId As String, token As AccessToken) As Task(Of Boolean) Implements ITokenRepository.UpdateTokenAsync
        _dms.CreateRecordOnly("token")
        _dms.set_data("token", 1, 0, 0, fileId)
        _dms.set_data("token", 2, 0, 0, token.TokenType) 'strTokenType
        _dms.set_data("token", 3, 0, 0, token.ExpiresIn) ' strExpiresIn
        _dms.set_data("token", 4, 0, 0, token.Token)
        _dms.set_data("token", 5, 0, 0, token.RefreshToken)
        _dms.set_data("token", 6, 0, 0, token.Scope) 'strScope
        ' The reply is loaded into the record but not checked, so True is returned whatever the
        ' program sends back.
        _dms.set_record("token", Await _dms.CallProgAsync("WIN.SET.OAUTH.TOKEN", _dms.get_record("token")))
        Return True
    End Function
End Class
