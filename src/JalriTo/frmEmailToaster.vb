''' <summary>
''' Shows a borderless, topmost 400 by 180 notice in the bottom-right corner of the primary screen's
''' working area for an email address and an optional enquiry number. On load it stores the email in
''' the "EmailCustomer" record and starts a ten-second timer that closes the form unless a view
''' button was pressed first. Each button sets _viewClicked and opens either customer search or the
''' enquiry.
''' </summary>
Public Class frmEmailToaster
    Private _Email As String
    Private _EnquiryNo As String
    Private _viewClicked As Boolean = False

    Public Sub New(Email As String, EnquiryNo As String)
        InitializeComponent()
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = FormStartPosition.Manual
        Me.TopMost = True
        Me.Size = New Size(400, 180)
        Me.Location = New Point(
            Screen.PrimaryScreen.WorkingArea.Right - 400,
            Screen.PrimaryScreen.WorkingArea.Bottom - 180
        )
        _Email = Email
        _EnquiryNo = EnquiryNo
    End Sub

    Private Sub frmEmailToaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("EmailCustomer")
        dms.set_data("EmailCustomer", 1, 0, 0, _Email)
        ' The enquiry button appears only when an enquiry number was given.
        btnViewEnquiry.Visible = Not String.IsNullOrWhiteSpace(_EnquiryNo)

        Dim timer As New Timer()
        timer.Interval = 10000
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   If Not _viewClicked Then
                                       Me.Close()
                                   End If
                               End Sub
        timer.Start()
    End Sub

    Private Sub btnView_Click(sender As Object, e As EventArgs) Handles btnView.Click
        _viewClicked = True
        Dim frmCustomerSearch As New frmCustomerSearch
        frmCustomerSearch.ShowDialog()
        frmCustomerSearch.Dispose()
        Me.Close()
    End Sub

    Private Sub btnViewEnquiry_Click(sender As Object, e As EventArgs) Handles btnViewEnquiry.Click
        _viewClicked = True
        ' The form is hidden rather than closed so it stays alive until the enquiry raises
        ' EnquiryClosed, which then closes it.
        Me.Hide()
        Dim frm As New Enquiry()
        AddHandler frm.EnquiryClosed, Sub()
                                          Me.Close()
                                      End Sub
        frm.RetrieveEnquiry(_EnquiryNo)
    End Sub
End Class
