' Fetches a hire loan record by agreement number through a host program, stamps it with the
' current date and time on load, and posts it to a return program, closing only when the result
' reports success.
Imports DorleVo.clsDmsData
Public Class frmHireLoanReturn
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal AgreementNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.CreateRecordOnly("Loan")
        dms.CreateRecordOnly("tmp")

        'Add any initialization after the InitializeComponent() call
        dms.data("tmp", 1, 0, 0) = AgreementNo
        dms.record("Loan") = dms.CallProg("WIN.HIRE.LOAN.GET", dms.record("tmp"))
    End Sub

    Private Sub frmHireLoanReturn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fields 16 and 17 get today's date and the current time, which travel with the record to
        ' the return call.
        dms.data("Loan", 16, 0, 0) = [Date]()
        dms.data("Loan", 17, 0, 0) = Time()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both Return and Extend post the same return call.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtend.Click, btnReturn.Click
        dms.CreateRecordOnly("Result")
        dms.record("Result") = dms.CallProg("WIN.HIRE.LOAN.RETURN", dms.record("Loan"))

        ' Any value other than "1" shows field 2 and leaves the form open.
        If dms.data("Result", 1, 0, 0) <> "1" Then
            DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Return Loan Vehicle")
            Exit Sub
        End If

        Me.Close()

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtend.Click

    End Sub
End Class
