' Creates a contact for a job and customer. Load creates an empty "Contact" record. Send fills its
' fields with fixed codes, the job number, the current dmsuser's staff number and the customer ID.
' It then passes the record to the WIN.WORKS.CREATE.CONTACT program, keeps the record that comes
' back and closes the form.
Imports TalvoTia
Public Class frmWorkshopControllerReceptionContact
    Inherits frmDmsBase
    Public Property JobNo As String
    Public Property CustomerID As String
    Public Sub New(ByVal job As String, ByVal cust As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        JobNo = job
        CustomerID = cust
    End Sub
    Private Sub frmWorkshopControllerReceptionContact_Load(sender As Object, e As EventArgs) Handles Me.Load
        dms.CreateRecordOnly("Contact")
    End Sub

    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        ' These writes depend on Load having already created the "Contact" record.
        dms.data("Contact", 2, , ) = "15"
        dms.data("Contact", 3, , ) = JobNo
        dms.data("Contact", 5, 1) = frmDmsBase.dmsuser.StaffNo
        dms.data("Contact", 6, , ) = "1"
        dms.data("Contact", 7, , ) = "25"
        dms.data("Contact", 8, , ) = ""
        dms.data("Contact", 9, , ) = CustomerID

        dms.record("Contact") = dms.callprog("WIN.WORKS.CREATE.CONTACT", dms.record("Contact"))
        Me.Close()
    End Sub
End Class
