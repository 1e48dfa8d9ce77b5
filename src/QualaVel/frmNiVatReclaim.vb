' Builds a Data record at construction from the stock number, the purchase, a day count and the
' user's staff number; Post sends it to a server program and either shows the returned error or
' closes the form.
Imports DorleVo.clsDmsData
Imports TalvoTia.frmDmsBase

Public Class frmNiVatReclaim
    Public Sub New(StockNo As String, Purchase As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Data")
        dms.data("Data", 1) = StockNo
        ' Whole days elapsed since the fixed base date, so the day after that date gives 1.
        dms.data("Data", 2) = DateAndTime.Now.Subtract(New Date("1967", "12", "31")).Days
        dms.data("Data", 3) = Purchase
        dms.data("Data", 4) = dmsuser.StaffNo

    End Sub

    Private Sub frmNiVatReclaim_Load(sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Close()
    End Sub

    Private Sub btnPost_Click(sender As Object, e As EventArgs) Handles btnPost.Click
        dms.CreateRecordOnly("Result")
        dms.record("Result") = dms.CallProg("WIN.VEHICLES.SECOND.HAND.PAYMENT.SCHEME", dms.record("Data"))
        ' A first Result field of "0" marks failure, and the form stays open so Post can be tried
        ' again.
        If dms.data("Result", 1) = "0" Then
            DmsMsgbox("Error: " & dms.data("Result", 2), vbExclamation, "Error!")
        Else
            Close()
        End If
    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged

    End Sub
End Class
