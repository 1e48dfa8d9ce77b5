' Searches operation codes for the type code given at construction; edits to the code, description
' or page fields rerun an asynchronous query limited to that type and the user's branch, and
' choosing a row raises AddJob, then closes the form.
Imports DevExpress.XtraEditors
Imports TalvoTia
Imports DorleVo

Public Class frmRenaultJobs
    Inherits TalvoTia.frmDmsBase

    Public Delegate Sub AddJobEventHandler(ByVal JobCode As String, ByVal JobTime As String, ByVal JobDescription As String)
    Private _TypeCode As String
    Public Event AddJob As AddJobEventHandler


    Public Sub New(ByVal TypeCode As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        _TypeCode = TypeCode
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub txtOpCode_DmsUpdated() Handles txtOpCode.DmsUpdated, txtDescription.DmsUpdated, txtJobPage.DmsChanged

        Try
            ' The type code and branch go into positions 4 and 5 of the Search record, which is
            ' passed whole as the query argument.
            dms.data("Search", 4) = _TypeCode
            dms.data("Search", 5) = dmsuser.BranchNo
            rptJobs.PopulateCallAsync("WIN.WORKS.GET.RENAULT.OPCOD", dms.record("Search"), False)
        Catch ex As Exception
            WriteDiagnostics("frmRenaultJobs_txtOpCode_DmsUpdated - Error: " & ex.Message)
        End Try

    End Sub


    Private Sub rptJobs_RowSelected(ByVal RowNo As Integer) Handles rptJobs.RowSelected

        Try
            ' Column 0 gets a "00" prefix, so 123 is sent as 00123; column 4 supplies the time,
            ' column 3 the description.
            RaiseEvent AddJob("00" & rptJobs(RowNo, 0), rptJobs(RowNo, 4), rptJobs(RowNo, 3))

            Close()
        Catch ex As Exception
            WriteDiagnostics("frmRenaultJobs_rptJobs_RowSelected - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub txtJobPage_DmsChanged() Handles txtJobPage.DmsChanged

    End Sub
End Class
