''' <summary>
''' Shows a report of enquiries for the logged-in staff member. Selecting a row stores that row's
''' first column as the enquiry number and closes the form, so callers read EnqNo after the form
''' closes; it stays empty if no row was chosen.
''' </summary>
Public Class frmSalesAppointmentAttachEnquiry

    Private _EnqNo As String = ""

    Sub New(appId As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Text = "Attach enquiry to appointment no " & appId

    End Sub

    Private Sub frmSalesAppointmentAttachEnquiry_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        PopulateAllEnquiries()
    End Sub

    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles rptAllEnquiries.RowSelected
        Try
            _EnqNo = rptAllEnquiries(RowNo, 0)
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesAppointmentAttachEnquiry.DmsReport1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property EnqNo() As String
        Get
            Return _EnqNo
        End Get
    End Property

    Private Async Sub PopulateAllEnquiries()
        DMS.CreateRecordOnly("tmp")
        ' The staff number goes into field 2 of the scratch record "tmp", which is then passed as
        ' the argument of the report call.
        DMS.data("tmp", 2, 0, 0) = dmsuser.StaffNo
        Await rptAllEnquiries.PopulateCallAsync("WIN.CUSTOMER.ENQUIRY.LOG", DMS.record("tmp"), False)
    End Sub

End Class
