''' <summary>
''' Settings of the vrm2 QualaVel web service kept on the DMS server: the monthly query limits and
''' the counts used so far, read through WIN.VRM2.COUNTS when created and written back by
''' UpdateDatabaseCounts, in the record layout VehicleIdentity uses.
''' </summary>
Public Class QualaVelWebServiceSettings
    Implements IDisposable

    Private _dms As DorleVo.clsDmsData
    Private _glassMax As Integer
    Private _glassCount As Integer
    Private _capMax As Integer
    Private _capCount As Integer

    Private Sub WriteDiagnostics(Msg As String)
    End Sub

    ''' <summary>
    ''' Result layout: 1 GlassMax, 2 CapMax, 3 GlassCount, 4 CapCount. On failure the counts stay 0.
    ''' </summary>
    Public Sub New()
        Try
            _dms = New DorleVo.clsDmsData
            With _dms
                .CreateRecordOnly("vrm2CountParams")
                .CreateRecordOnly("vrm2CountResults")
                .data("vrm2CountParams", 1) = "GET"
                .record("vrm2CountResults") = .CallProg("WIN.VRM2.COUNTS", .record("vrm2CountParams"))
                _glassMax = Val(.data("vrm2CountResults", 1))
                _capMax = Val(.data("vrm2CountResults", 2))
                _glassCount = Val(.data("vrm2CountResults", 3))
                _capCount = Val(.data("vrm2CountResults", 4))
            End With
        Catch ex As Exception
            WriteDiagnostics("MinoZa.QualaVelWebServiceSettings.New - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the counts back with the SET command. A result other than "1" is only logged.
    ''' </summary>
    Public Sub UpdateDatabaseCounts()
        Try
            With _dms
                If Not .RecordExists("vrm2CountParams") Then .CreateRecordOnly("vrm2CountParams")
                If Not .RecordExists("vrm2SetResult") Then .CreateRecordOnly("vrm2SetResult")
                .data("vrm2CountParams", 1) = "SET"
                .data("vrm2CountParams", 2) = CStr(_capCount)
                .data("vrm2CountParams", 4) = CStr(_glassCount)
                .record("vrm2SetResult") = .CallProg("WIN.VRM2.COUNTS", .record("vrm2CountParams"))
                If .data("vrm2SetResult", 1) <> "1" Then Throw New Exception("Error updating server counts [MinoZa.QualaVelWebServiceSettings_UpdateDatabaseCounts()]")
            End With
        Catch ex As Exception
            WriteDiagnostics("MinoZa.QualaVelWebServiceSettings.UpdateDatabaseCounts - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _dms = Nothing
    End Sub

End Class
