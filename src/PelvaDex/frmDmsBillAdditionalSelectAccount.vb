' Keeps the given email in an "Email" record; the button then opens the "DMS.BILLING.INDEX" record
' keyed by it for change, copies the email's second field into field 1, saves it and closes the
' form.
Imports TalvoTia
Imports DorleVo

Public Class frmDmsBillAdditionalSelectAccount

    Public Sub New(ByVal Email As String)

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' The record is created here so the click handler can read it as the lookup key.
        dms.CreateRecordOnly("Email")
        dms.record("Email").StringVal = Email

    End Sub

    Private Sub frmDmsBillAdditionalSelectAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.Hide()
        dms.CreateRecord("Email2", "DMS.BILLING.INDEX", dms.data("Email", 1, 0, 0), clsDmsData.ReadAction.Change)
        dms.data("Email2", 1) = dms.data("Email", 2)

        dms.WriteRecord("Email2")

        Me.Close()
    End Sub
End Class
