Public Class frmAutotraderFeatures
    Dim enquiryNo As String
    Public Sub New(ByVal enquiryNo As String)
        InitializeComponent()
        Me.enquiryNo = enquiryNo
    End Sub
    Private Sub frmAutotraderFeatures_Load(sender As Object, e As EventArgs) Handles Me.Load
        populateReport()
    End Sub
    ''' <summary>
    ''' Sends the enquiry number and the picked row's column 0 to the change routine, then reloads
    ''' the grid. Any exception shows its message and ends the handler without a reload.
    ''' </summary>
    Private Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2
        Try
            dms.CreateRecordOnly("param")
            dms.CreateRecordOnly("resp")
            Dim FEATURE As String = DmsReport1(rowNo, 0)
            dms.set_data("param", 1, 0, 0, enquiryNo)
            dms.set_data("param", 2, 0, 0, FEATURE)
            dms.set_record("resp", dms.CallProg("WIN.VEHICLE.ADVERT.FEATURES.CHANGE.PX", dms.get_record("param")))
            populateReport()
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Features")
        End Try
    End Sub
    ''' <summary>
    ''' Async Sub: callers carry on without waiting, and a failed load leaves the grid unchanged.
    ''' </summary>
    Private Async Sub populateReport()
        Try
            dms.CreateRecordOnly("param")
            dms.set_data("param", 1, 0, 0, enquiryNo)
            Await DmsReport1.PopulateCallAsync("WIN.VEHICLE.ADVERT.FEATURES.REPORT.PX", dms.get_record("param"), False)
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Features")
        End Try
    End Sub
End Class
