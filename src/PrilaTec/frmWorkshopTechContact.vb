''' <summary>
''' Shows the communications list for a job and lets the user send a contact entry, rebuilding the
''' list from GET.COMMS.MOBILE after each send.
''' </summary>
Public Class frmWorkshopTechContact
    Private jobNo As String
    Public Sub New(jobNo As String)
        InitializeComponent()
        ' Pressing Enter triggers DmsButton1, which sends the entry and then clears the text box.
        AcceptButton = DmsButton1
        Me.jobNo = jobNo

    End Sub
    Private Sub frmWorkshopTechContact_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        populate()
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Sendmsg()
        DmsTextBox1.Text = ""
    End Sub
    Private Sub populate()
        dms.CreateRecordOnly("data")
        dms.set_data("data", 1, 0, 0, jobNo)
        dms.set_data("data", 3, 0, 0, dmsuser.StaffNo)
        DmsReport1.PopulateCallAsync("GET.COMMS.MOBILE", dms.get_record("data"), False)
    End Sub

    Private Sub DmsReport1_Load(sender As Object, e As EventArgs) Handles DmsReport1.Load

    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated

    End Sub

    Private Sub frmWorkshopTechContact_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the form by any route reports OK to the caller.
        DialogResult = DialogResult.OK
    End Sub

    Private Async Sub Sendmsg()
        dms.set_data("contact", 2, 0, 0, "11")
        dms.set_data("contact", 3, 0, 0, jobNo)
        dms.set_data("contact", 5, 1, 0, dmsuser.StaffNo)
        dms.set_data("contact", 7, 0, 0, "23")
        dms.set_data("contact", 8, 0, 0, "1")
        dms.CreateRecordOnly("resp")
        ' WIN.WORKS.CREATE.CONTACT receives the contact record with the job number, the staff
        ' number and fixed codes; the list is then repopulated to show the new entry.
        dms.set_record("resp", dms.CallProg("WIN.WORKS.CREATE.CONTACT", dms.get_record("contact")))

        populate()

    End Sub
End Class
