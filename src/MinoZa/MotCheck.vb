''' <summary>
''' Handles MOT (Ministry of Transport) vehicle checks
''' </summary>
Public Class MotCheck
    ''' <summary>
    ''' The DMS data control
    ''' </summary>
    Private _dms As DorleVo.clsDmsData

    ''' <summary>
    ''' Performs an MOT check via API for a vehicle
    ''' </summary>
    ''' <param name="regNo">The vehicle registration number</param>
    ''' <returns>The MOT check result</returns>
    Public Async Function MotSearchAsync(ByVal regNo As String) As Threading.Tasks.Task(Of String)
        ' Attribute 1 carries the registration going in and the result or error text coming back;
        ' attribute 2 set to "1" flags an error.
        Try
            ' Create a new DMS data control
            _dms = New DorleVo.clsDmsData()

            ' Create a new result record
            _dms.CreateRecordOnly("Result")

            ' Fill the result record with data from the provided parameters
            _dms.set_data("Result", 1, 0, 0, regNo)

            ' Call the functionality
            _dms.set_record("Result", Await _dms.CallProgAsync("WIN.MOT.CHECK", _dms.get_record("Result")))

            ' Get result
            Dim result As String = _dms.get_data("Result", 1, 0, 0)

            ' Check for an error
            If _dms.get_data("Result", 2, 0, 0) = "1" Then
                DorleVo.clsDmsData.DmsMsgbox(_dms.get_data("Result", 1, 0, 0), MsgBoxStyle.OkOnly, "Error")

                ' Both failure paths return Nothing instead of a result, after the user
                ' has been shown a message.
                Return Nothing
            End If

            Return result
        Catch ex As Exception
            DorleVo.clsDmsData.DmsMsgbox("MOT check not available!", vbOKOnly, "Error")
            ' The user sees only a generic message; the exception text goes to the log.
            DorleVo.clsDmsData.LogError("MotCheck.MotSearchAsync - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
End Class
