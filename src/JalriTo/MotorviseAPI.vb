' Builds a Motorvise service from a per-branch settings record and sends customer records through
' it. The constructor loads the "settings" record into the shared clsDmsData and creates the
' service from it before any call. PostCustomer reads the dealer name from that same record again,
' so the record must stay loaded in _dms. It then forwards the request and turns any exception
' into a failed result.
Imports System.Web.Services
Imports DorleVo
Imports Navigator.Packages.Authentication.Jwt.Models
Imports Plugins.Master.Motorvise.Models
Imports Plugins.Master.Motorvise.Services

Public Class MotorviseAPI

    Private ReadOnly _branchNo As Integer
    Private ReadOnly _dms As clsDmsData
    Private _motorviseService As MotorviseService

    Public Sub New(ByVal dms As clsDmsData, ByVal branchNo As Integer)
        _dms = dms
        _branchNo = branchNo
        GetMotorviseSettings()
    End Sub

    Private Sub GetMotorviseSettings()
        ' Positions 1 to 5 for the branch are read below: 2 to 4 go into the token request, and 1
        ' and 5 are passed to the service.
        _dms.createrecord("settings", "PARAMETERS", "MOTORVISE.API.SETTINGS", clsDmsData.ReadAction.Read)

        Dim tokenRepo As New QmJwtTokenRepository()
        Dim motoriviseRequest As New MotoriviseTokenRequest With {
            .DealerName = _dms.data("settings", _branchNo, 2, 0),
            .DealerPassword = _dms.data("settings", _branchNo, 3, 0),
            .DealerEmail = _dms.data("settings", _branchNo, 4, 0)
        }

        _motorviseService = New MotorviseService(
            tokenRepo,
            _dms.data("settings", _branchNo, 1, 0),
            _dms.data("settings", _branchNo, 5, 0),
            motoriviseRequest
        )
    End Sub

    Public Async Function PostCustomer(ByVal customerRequest As AddCustomerRequest) As Task(Of GenericResult)

        Try

            ' Whatever dealer name the caller set is replaced with the branch setting.
            customerRequest.Parameters.DealerName = _dms.data("settings", _branchNo, 2, 0)
            Return Await _motorviseService.PostCustomerAsync(customerRequest)

        Catch ex As Exception
            ' No exception reaches the caller; it comes back as Status 400 with the exception
            ' message.
            Return New GenericResult With {.Status = 400, .Message = ex.Message}
        End Try

    End Function

End Class
