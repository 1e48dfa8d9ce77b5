Imports DorleVo.clsDmsData

''' <summary>
''' One staff member's activity on one day: the STAFF.ACTIVITY record (key staff number "." date)
''' that DmsObjects.User.AddActivity appends to, one row an activity.
''' </summary>
Public Class ActivityList
    Inherits DorleVo.DmsTable

    Private dms As New DorleVo.clsDmsData
    Private _Started As Boolean = False

    ''' <summary>The day, as an internal date.</summary>
    Public Property [Date] As String
    Public Property staffno As String

    Public Sub Start()
        _Started = True
        Load_Data()
    End Sub

    Public Sub Load_Data()
        ' Nothing is listed before Start, so the designer's property values do not load anything.
        If Not _Started Then Exit Sub
        NoRefresh = True
        ClearTable()
        Cols = 5
        ColHeaderDesc(1) = "Ref"
        ColHeaderDesc(2) = "Type"
        ColHeaderDesc(3) = "Date"
        ColHeaderDesc(4) = "Time"
        ColHeaderDesc(5) = "Customer"
        dms.createrecord("Activity", "CUSTOMERS.INVOICES,STAFF.ACTIVITY", staffno & "." & [Date], ReadAction.ReadCreateRecord)
        For i As Integer = 1 To dms.Dcount("Activity", 2, 0)
            AddRow(New String() {dms.data("Activity", 1, i, 0), dms.data("Activity", 2, i, 0), dms.Oconv(dms.data("Activity", 3, i, 0), "D2"), dms.Oconv(dms.data("Activity", 4, i, 0), "MTS"), dms.data("Activity", 5, i, 0)})
        Next
        NoRefresh = False
    End Sub

End Class
