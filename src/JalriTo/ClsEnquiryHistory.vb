''' <summary>
''' Holds one enquiry history row and builds a bindable list of such rows from a back-end call.
''' GetEnquiryHistoryList packs the id and type into a request record and runs the enquiry-history
''' program. It stores the reply in the "EnquiryHistory" record and turns each data row into an
''' EnquiryHistory. Text fields are copied as returned, date fields lose their '#' characters, and
''' each flag is true only for the value "1".
''' </summary>
Public Class EnquiryHistory
    Implements System.ComponentModel.INotifyPropertyChanged
    Public Property id As String
    Public Property method As String
    Public Property activitydate As String
    Public Property details As String
    Public Property nextAction As String
    Public Property followupDate As String
    Public Property type As String
    Public Property presentation As Boolean
    Public Property demo As Boolean
    Public Property px As Boolean
    Public Property offer As Boolean
    Public Property financeOffer As Boolean
    Public Property order As Boolean
    Public Property financeSold As Boolean
    Public Property delivery As Boolean
    Public Property lost As Boolean
    Public Property sort As String
    Public Property by As String

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

End Class
<System.ComponentModel.DisplayName("EnquiryHistory")>
Public Class EnquiryHistoryDataSource
    Private _EnquiryNo As String
    ''' <summary>
    ''' The returned list holds one entry per reply row from 3 up to the record's count, in that
    ''' order.
    ''' </summary>
    Public Shared Function GetEnquiryHistoryList(id As String, type As String) As System.ComponentModel.BindingList(Of EnquiryHistory)
        Dim ENList As New System.ComponentModel.BindingList(Of EnquiryHistory)

        Dim dms As New DorleVo.clsDmsData
        dms.CreateRecordOnly("EnquiryHistory")
        dms.CreateRecordOnly("tmp")
        ' The request carries the id in field 1 and the type in field 2, and is sent whole through
        ' get_record.
        dms.set_data("tmp", 1, 0, 0, id)
        dms.set_data("tmp", 2, 0, 0, type)


        dms.set_record("EnquiryHistory", dms.CallProg("WIN.CUSTOMER.ENQUIRY.HISTORY.NEW", dms.get_record("tmp")))
        Dim Count As Integer
        Count = dms.get_Dcount("EnquiryHistory", 0, 0)

        ' Rows 1 and 2 are never read, so a reply with a count below 3 yields an empty list.
        For i As Integer = 3 To Count
            Dim entry As New EnquiryHistory
            With entry
                .id = dms.get_data("EnquiryHistory", i, 1, 0)
                ' Stripping '#' means a date such as "#01/02#" becomes "01/02"; follow-up dates
                ' are treated the same way.
                .activitydate = dms.get_data("EnquiryHistory", i, 3, 0).Replace("#", "")
                .method = dms.get_data("EnquiryHistory", i, 2, 0)
                .details = dms.get_data("EnquiryHistory", i, 4, 0)
                .nextAction = dms.get_data("EnquiryHistory", i, 5, 0)
                .followupDate = dms.get_data("EnquiryHistory", i, 6, 0).Replace("#", "")
                .type = dms.get_data("EnquiryHistory", i, 7, 0)
                .by = dms.get_data("EnquiryHistory", i, 19, 0)
                ' Presentation keeps its default False unless field 8 is "1", which matches how
                ' the other flags are set.
                If dms.get_data("EnquiryHistory", i, 8, 0) = "1" Then
                    .presentation = dms.get_data("EnquiryHistory", i, 8, 0) = "1"
                End If
                ' Only the exact text "1" gives True, so an empty value, "0" or "Y" all give
                ' False.
                .demo = dms.get_data("EnquiryHistory", i, 9, 0) = "1"
                .px = dms.get_data("EnquiryHistory", i, 10, 0) = "1"
                .offer = dms.get_data("EnquiryHistory", i, 11, 0) = "1"
                .financeOffer = dms.get_data("EnquiryHistory", i, 12, 0) = "1"
                .order = dms.get_data("EnquiryHistory", i, 13, 0) = "1"
                .financeSold = dms.get_data("EnquiryHistory", i, 14, 0) = "1"
                .delivery = dms.get_data("EnquiryHistory", i, 15, 0) = "1"
                .lost = dms.get_data("EnquiryHistory", i, 16, 0) = "1"
                .sort = dms.get_data("EnquiryHistory", i, 18, 0)
            End With
            ENList.Add(entry)
        Next
        Return ENList
    End Function
End Class
