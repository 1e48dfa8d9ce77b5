''' <summary>
''' A form that records a follow-up contact for a workshop job. On load it sets contact date field 3
''' to tomorrow, time field 4 to 10:00 and field 5 to the current staff number, and the quick
''' buttons reset the date relative to now. Saving copies the job number and contact fields into
''' param slots, passes them to WIN.WORKS.CREATE.FOLLOWUP and closes the form on success.
''' </summary>
Public Class frmWorkshopCreateFollowUp

    Public Sub New(CustomerId As String, jobNo As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _CustomerId = CustomerId
        Me.jobNo = jobNo
        ' The staff number comes from the current user when the form is built; the Load handler
        ' later writes it into contact field 5.
        _StaffNo = dmsuser.StaffNo

    End Sub
    ''' <summary>
    ''' CustomerId stays Nothing with this overload.
    ''' </summary>
    Public Sub New(jobNo As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.jobNo = jobNo
        _StaffNo = dmsuser.StaffNo

    End Sub
    Private _CustomerId As String
    Public Property CustomerId() As String
        Get
            Return _CustomerId
        End Get
        Set(ByVal value As String)
            _CustomerId = value
        End Set
    End Property

    Private _jobNo As String
    Public Property jobNo() As String
        Get
            Return _jobNo
        End Get
        Set(ByVal value As String)
            _jobNo = value
        End Set
    End Property

    Private _StaffNo As String
    Public Property StaffNo() As String
        Get
            Return _StaffNo
        End Get
        Set(ByVal value As String)
            _StaffNo = value
        End Set
    End Property
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        SaveContact()
    End Sub
    Private Sub SaveContact()
        Try
            dms.set_data("param", 1, 0, 0, jobNo)
            ' Param slots 2 to 5 take contact fields 5, 3, 4, 7 in that order, so staff, date and
            ' time land in slots 2, 3 and 4.
            dms.set_data("param", 2, 0, 0, dms.get_data("contact", 5, 0, 0))
            dms.set_data("param", 3, 0, 0, dms.get_data("contact", 3, 0, 0))
            dms.set_data("param", 4, 0, 0, dms.get_data("contact", 4, 0, 0))
            dms.set_data("param", 5, 0, 0, dms.get_data("contact", 7, 0, 0))
            dms.set_record("response", dms.CallProg("WIN.WORKS.CREATE.FOLLOWUP", dms.get_record("param")))

            ' Only reached if no call above throws; on an exception the message is shown and the
            ' form stays open.
            Me.Close()


        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Create Follow Up")

        End Try
    End Sub

    Private Sub btnTomorrow_Click(sender As Object, e As EventArgs) Handles btnTomorrow.Click
        dms.set_dataDate("Contact", 3, 0, 0, Now.AddDays(1).ToShortDateString)
    End Sub

    Private Sub frmEnquiryCreateFollowUp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.set_dataDate("Contact", 3, 0, 0, Now.AddDays(1).ToShortDateString)
        dms.set_dataTime("Contact", 4, 0, 0, "10:00:00")
        dms.set_data("Contact", 5, 0, 0, StaffNo)


    End Sub

    Private Sub btn3Days_Click(sender As Object, e As EventArgs) Handles btn3Days.Click
        ' Each quick-date button counts from now, not from the date already set: pressing Tomorrow
        ' then 3 Days gives today plus 3.
        dms.set_dataDate("Contact", 3, 0, 0, Now.AddDays(3).ToShortDateString)

    End Sub

    Private Sub btnWeek_Click(sender As Object, e As EventArgs) Handles btnWeek.Click
        dms.set_dataDate("Contact", 3, 0, 0, Now.AddDays(7).ToShortDateString)

    End Sub

    Private Sub btnSelectType_Click(sender As Object, e As EventArgs)

    End Sub
End Class
