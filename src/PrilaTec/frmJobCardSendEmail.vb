' Lets the user pick a branch email template for a job, edit the generated HTML body and send it
' through server programs. The constructor seeds the "Email" record, template selection fills its
' fields 2 and 3, and the send button passes the whole record on.
Imports DorleVo
Imports Navigator.Core.Common
Imports TalvoTia.frmDmsBase

Public Class frmJobCardSendEmail

    Private Property JobNo As Object


    Sub New(JobNo As String, [To] As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.JobNo = JobNo


        dms.CreateRecordOnly("Email")

        dms.Data("Email", 1, 0, 0) = [To]

        dms.Data("Email", 4, 0, 0) = JobNo
        dms.Data("Email", 5, 0, 0) = dmsuser.StaffNo
    End Sub

    Private Sub frmJobCardSendEmail_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        dms.CreateRecordOnly("tmp")

        dms.Data("tmp", 1, 0, 0) = dmsuser.BranchNo

        rptTemplates.PopulateCallAsync("WIN.WORKS.EMAIL.TEMPLATE", dms.Record("tmp"), False)
    End Sub

    Private Sub rptTemplates_RowSelected2(rowNo As Integer) Handles rptTemplates.RowSelected2



        dms.CreateRecordOnly("Template")

        ' The key joins the branch and the selected row's first column; for example, branch 01 and
        ' row value JOBDONE give WORKS.01.JOBDONE.
        dms.Data("Template", 1, 0, 0) = "WORKS." & dmsuser.BranchNo & "." & rptTemplates.Item(rowNo, 0)
        dms.Data("Template", 2, 0, 0) = JobNo
        dms.Data("Template", 3, 0, 0) = dmsuser.StaffNo


        ' The returned record replaces the request, so fields 1 and 2 then hold the populate
        ' results instead of the key and job number.
        dms.Record("Template") = dms.CallProg("WIN.WORKS.EMAIL.POPULATE", dms.Record("Template"))

        DmsHTMLEmail1.HTMBody = dms.Data("Template", 2, 0, 0)

        dms.Data("Email", 2, 0, 0) = dms.Data("Template", 1, 0, 0)
        dms.Data("Email", 3, 0, 0) = dms.Data("Template", 2, 0, 0)

    End Sub

    Private Sub btnSendEmail_Click(sender As Object, e As EventArgs) Handles btnSendEmail.Click


        ' Sending stays blocked until a recipient exists and a template has been selected, since
        ' only selection fills field 2.
        If dms.Data("Email", 1, 0, 0) = "" OrElse dms.Data("Email", 2, 0, 0) = "" Then Exit Sub

        ' The editor is re-read here so that edits made after template selection are the ones
        ' sent.
        dms.Data("Email", 3, 0, 0) = DmsHTMLEmail1.HTMBody
        Hide()

        dms.CreateRecordOnly("Result")

        dms.Record("Result") = dms.CallProg("WIN.WORKS.SEND.EMAIL", dms.Record("Email"))

        Me.Close()
    End Sub


End Class
