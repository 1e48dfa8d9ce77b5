' Collects service-menu choices in a "data" record through cascading lookup lists, where each
' selection sets the lookup of the next list and enables it. After every change, populateData runs
' the server program only once attributes 1 to 5 are all filled, and stores its reply in the
' "JobDetails" record. Clicking Add Job raises AddJob with values read from that reply, so the
' button is enabled only after a successful lookup.
Imports DorleVo
Imports Navigator.Core.Common.Helpers
Public Class frmMitsubishiMenuPricing

    Public Event AddJob(ByVal JobCode As String, ByVal JobTime As String, ByVal JobDescription As String)
    Private Sub frmMitsubishiMenuPricing_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Both records are created here, before any list handler reads or writes them.
            dms.CreateRecordOnly("data")
            dms.CreateRecordOnly("JobDetails")

        Catch ex As Exception

            WriteDiagnostics("frmMitsubishiMenuPricing_frmMitsubishiMenuPricing_Load - Error: " & ex.Message)

        End Try
    End Sub

    Private Sub lstJobGroup_DmsChanged() Handles lstJobGroup.DmsChanged
        Try
            ' The job-description lookup is keyed by the job group held in attribute 1.
            lstJobDesc.LookupItemName = "JOBPAGE*" & dms.data("data", 1, 0, 0)
            lstJobDesc.Enabled = True
            populateData()
        Catch ex As Exception
            WriteDiagnostics("frmMitsubishiMenuPricing_lstJobGroup_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub lstRange_DmsChanged() Handles lstRange.DmsChanged
        Try
            lstModel.LookupItemName = "MODELPAGE*" & dms.data("data", 3, 0, 0)
            lstModel.Enabled = True
            populateData()
        Catch ex As Exception
            WriteDiagnostics("frmMitsubishiMenuPricing_lstRange_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub lstModel_DmsChanged() Handles lstModel.DmsChanged
        Try
            ' The year lookup is keyed by range and model together, from attributes 3 and 4.
            lstYear.LookupItemName = "YEAR*" & dms.data("Data", 3, 0, 0) & "*" & dms.data("Data", 4, 0, 0)
            lstYear.Enabled = True
            populateData()
        Catch ex As Exception
            WriteDiagnostics("frmMitsubishiMenuPricing_lstModel_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub lstOtherChanged() Handles lstJobDesc.DmsChanged, lstModel.DmsChanged, lstYear.DmsChanged
        Try
            populateData()
        Catch ex As Exception
            WriteDiagnostics("frmMitsubishiMenuPricing_lstOtherChanged - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub populateData()

        Try
            ' If any of attributes 1 to 5 is empty (for example, no year chosen yet), the sub
            ' returns without calling the server or changing the button.
            For i = 1 To 5
                If dms.data("data", i, 0, 0) = "" Then
                    Exit Sub
                End If
            Next
            ' The user's branch number is sent to the server in attribute 8.
            dms.data("data", 8, 0, 0) = dmsuser.BranchNo
            dms.resetrecord("JobDetails")
            dms.record("JobDetails") = dms.CallProg("WIN.WORKS.MITSUBISHI.SMP.SERVICE.CODES", dms.record("data"))
            ' A "0" in attribute 1 means failure, with the text in attribute 2; the Add Job button
            ' is then disabled.
            If dms.data("JobDetails", 1, 0, 0) = "0" Then
                btnAddJob.Enabled = False
                clsDmsData.DmsMsgbox("Error: " & dms.data("JobDetails", 2, 0, 0), MsgBoxStyle.Exclamation, "Mitsubishi Service Menu Pricing")
                Exit Sub
            End If
            ' On success the button is enabled and set as the form's accept button, so Enter adds
            ' the job.
            btnAddJob.Enabled = True
            Me.AcceptButton = btnAddJob
        Catch ex As Exception
            WriteDiagnostics("frmMitsubishiMenuPricing_populateData - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddJob_Click(sender As Object, e As EventArgs) Handles btnAddJob.Click
        ' Code comes from attribute 2, time from attribute 4 via datamr2, and description from
        ' attribute 3.
        RaiseEvent AddJob(dms.data("JobDetails", 2, 0, 0), dms.datamr2("JobDetails", 4, 0, 0), dms.data("JobDetails", 3, 0, 0))
    End Sub
End Class
