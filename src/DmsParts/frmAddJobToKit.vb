' Lets the user pick one job from a list and hands its code and description back to the caller.
' Changing the job page text sends a request built in the shared "Temp" record, and the results
' load into tblJobList asynchronously. Selecting a row stores its values and closes the form with
' OK. The caller then reads JobCode and Description, which stay Nothing if the form closed any
' other way.
Imports TalvoTia.frmDmsBase

Public Class frmAddJobToKit

    Private Sub frmAddJobToKit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private _JobCode As String
    Private _Description As String

    Private Sub txtJobPage_Changed() Handles txtJobPage.Changed
        Try
            ' Field 2 is cleared and field 3 gets the user's branch number before the whole "Temp"
            ' record is passed as the call's argument.
            dms.set_data("Temp", 2, 0, 0, "")
            dms.set_data("Temp", 3, 0, 0, CStr(dmsuser.BranchNo))
            Me.tblJobList.PopulateCallAsync("WIN.WORKS.JOB.CODE.GET", dms.get_record("Temp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmAddJobToKit_txtJobPage_Changed - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblJobList_RowSelected(ByVal RowNo As Integer) Handles tblJobList.RowSelected
        Try
            ' Column 0 holds the code and column 1 the description; both are saved before Close so
            ' the properties still answer afterwards.
            _JobCode = Me.tblJobList.Item(RowNo, 0)
            _Description = Me.tblJobList.Item(RowNo, 1)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmAddJobToKit_tblJobList_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property JobCode() As String
        Get
            Return _JobCode
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return _Description
        End Get
    End Property

End Class
