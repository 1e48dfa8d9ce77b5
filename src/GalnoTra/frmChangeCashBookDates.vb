''' <summary>
''' Edits a cash book's opening and closing dates: callers set the public fields before showing the
''' form, and saving sends the "Dates" record to a server routine.
''' </summary>
Public Class frmChangeCashBookDates

    Public OpeningDate As String
    Public ClosingDate As String
    Public BankAcc As String

    Private Sub frmChangeCashBookDates_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The record must exist before its fields are set, so the date fields must be assigned
        ' before Load runs.
        dms.CreateRecordOnly("Dates")
        dms.data("Dates", 1, 0, 0) = OpeningDate
        dms.data("Dates", 2, 0, 0) = ClosingDate
    End Sub

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click

        ' On failure the form stays open and nothing is sent.
        If dms.data("Dates", 1, 0, 0) > dms.data("Dates", 2, 0, 0) Then
            MsgBox("Opening date cannot be after closing date", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        'save the record and pass it down, company and account no
        dms.data("Dates", 3, 0, 0) = dmsuser.CompanyNo
        dms.data("Dates", 4, 0, 0) = BankAcc
        dms.CallProg("WIN.CASH.BOOK.AMEND.BANK.DATES", dms.record("Dates"))
        Me.Close()


    End Sub
End Class
