''' <summary>
''' Repository class for handling Force24 customer data access operations
''' </summary>
Public Class Force24Repository
    Implements IDisposable

    Private ReadOnly _dms As DorleVo.clsDmsData

    Public Sub New(ByVal dms As DorleVo.clsDmsData)
        _dms = dms
    End Sub


    Public Sub Dispose() Implements IDisposable.Dispose
        ' Cleanup if needed
    End Sub

    ''' <summary>
    ''' Save Force24 customer data update
    ''' </summary>
    ''' <param name="customerId">Customer ID</param>
    ''' <param name="updateType">Type of update</param>
    ''' <param name="updateValue">Update value</param>
    ''' <param name="customerType">Customer type</param>
    ''' <param name="staffNo">Staff number</param>
    ''' <param name="branchNo">Branch number</param>
    ''' <param name="vehicleId">Vehicle ID (optional)</param>
    ''' <param name="enquiryId">Enquiry ID (optional)</param>
    ''' <returns>Operation result containing success status and message</returns>
    Public Async Function SaveForce24Update(ByVal customerId As String, ByVal updateType As Force24UpdateType,
                                            ByVal updateValue As String, ByVal customerType As CustomerType,
                                            ByVal staffNo As String, ByVal branchNo As String,
                                            Optional ByVal vehicleId As String = "",
                                            Optional ByVal enquiryId As String = "") As Task(Of Navigator.Common.OperationResult)

        ' Both records are created only when missing, so later calls reuse them and each call
        ' overwrites every request field.
        If Not _dms.RecordExists("force24Request") Then _dms.CreateRecordNoRefresh("force24Request")
        If Not _dms.RecordExists("force24Result") Then _dms.CreateRecordNoRefresh("force24Result")

        ' Fields 1 to 8 form the request layout passed to WIN.FORCE24.SAVE.UPDATE, so their
        ' positions must not move.
        _dms.data("force24Request", 1, 0, 0) = customerId
        _dms.data("force24Request", 2, 0, 0) = vehicleId
        _dms.data("force24Request", 3, 0, 0) = enquiryId
        ' Enums are sent as their integer values, so renumbering CustomerType or Force24UpdateType
        ' changes what is sent.
        _dms.data("force24Request", 4, 0, 0) = CType(customerType, Integer)
        _dms.data("force24Request", 5, 0, 0) = CType(updateType, Integer)
        _dms.data("force24Request", 6, 0, 0) = updateValue
        _dms.data("force24Request", 7, 0, 0) = staffNo
        _dms.data("force24Request", 8, 0, 0) = branchNo

        ' The returned record replaces the whole result record.
        _dms.record("force24Result") = Await _dms.CallProgAsync("WIN.FORCE24.SAVE.UPDATE", _dms.record("force24Request"))

        ' Success only when field 1 is exactly "1"; an empty or any other value counts as failure.
        Return New Navigator.Common.OperationResult() With {
            .Success = _dms.data("force24Result", 1, 0, 0) = "1",
            .Message = _dms.data("force24Result", 2, 0, 0)
        }
    End Function


End Class
