Imports DorleVo

Public Class frmFordLabourCodes
    Inherits TalvoTia.frmDmsBase

    Public Event AddJob(ByVal JobCode As String, ByVal JobTime As String, ByVal JobDescription As String)
    Private _customerNo As String

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal customerNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _customerNo = customerNo

    End Sub


    Private Sub SubmitLabourCodeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitLabourCodeButton.Click
        Dim response As String

        Try
            dms.record("Response") = dms.CallProg("WIN.FORD.LABOUR.GET", dms.record("Request"))

            response = dms.data("Response", 1)

            ' A status of "0" means the lookup failed. Field 2 then holds the error text, and the
            ' add buttons are disabled.
            If response = "0" Then
                btnAddJob.Enabled = False
                btnAddJob2.Enabled = False
                clsDmsData.DmsMsgbox("Error: " & dms.data("Response", 2), MsgBoxStyle.Exclamation, "Ford Labour codes")
                Exit Sub
            End If

            btnAddJob.Enabled = True
            btnAddJob2.Enabled = True
            ' After a successful lookup, pressing Enter adds the job with the returned LON14 code.
            Me.AcceptButton = btnAddJob

        Catch ex As Exception
            WriteDiagnostics("frmFordFCJ_populateData - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddJob.Click

        RaiseEvent AddJob(dms.data("Response", 3), dms.datamr2("Response", 4), dms.data("Response", 2))

    End Sub

    Private Sub frmFordLabourCodes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both records must exist before Submit reads Request and overwrites Response.
            dms.CreateRecordOnly("Request")
            dms.CreateRecordOnly("Response")

            btnAddJob.Enabled = False
            btnAddJob2.Enabled = False

        Catch ex As Exception
            WriteDiagnostics("frmFordLabourCodes_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddJob2.Click
        ' Unlike btnAddJob, this passes the code typed into the request rather than the returned
        ' one.
        RaiseEvent AddJob(dms.data("Request", 1), dms.datamr2("Response", 4), dms.data("Response", 2))
    End Sub
End Class
