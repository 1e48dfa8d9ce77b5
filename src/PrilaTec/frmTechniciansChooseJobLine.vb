' Shows the customer request lines of one job card so a technician can pick one, or pick none with
' the Just Clock On button. The constructor loads the job card through the WIN.WORKS.SCREEN.DATA
' program and fills the table at once, so the form is ready before it is shown. A row click or row
' selection stores the row number in JobLine and closes the form. The button stores an empty
' string instead. The caller reads JobLine after the form closes.
Option Explicit On 

Public Class frmTechniciansChooseJobLine
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal JobNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.CreateRecordOnly("JobNo")
        dms.CreateRecordOnly("JobCard")
        dms.data("JobNo") = JobNo
        ' The job number record is passed as the program argument, and the returned record
        ' replaces the empty JobCard record created above.
        dms.record("JobCard") = dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.record("JobNo"))
        Call Populate()

    End Sub

    Private Sub frmTechniciansChooseJobLine_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Populate()
        Dim LineCount As Integer = 0
        Dim RequestCount As Integer = 0
        Try
            ' Counts the values in attribute 5; each value is one customer request, and value
            ' positions run from 1 to this count.
            RequestCount = dms.Dcount("JobCard", 5, 0)
            With tblJobList
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Customer Request"
                .ColWidth(1) = 100
                .resizeTable()
                For LineCount = 1 To RequestCount
                    If dms.data("JobCard", 55, LineCount) <> "0" Then
                        .AddRow({dms.data("JobCard", 5, LineCount)}, False)
                    End If
                Next
            End With
        Catch ex As System.Exception
            WriteDiagnostics("frmTechniciansChooseJobLine.vb_Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public Property JobLine() As String
    Private Sub tblJobList_RowSelected(ByVal RowNo As Integer) Handles tblJobList.RowSelected
        Try
            ' The integer row number is stored as text in the String property.
            JobLine = RowNo

            Close()

        Catch ex As System.Exception
            WriteDiagnostics("frmTechniciansChooseJobLine.vb_tblJobList_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub tblJobList_RowClick(ByVal RowNo As Integer) Handles tblJobList.RowClick
        Try
            JobLine = RowNo

            Close()

        Catch ex As System.Exception
            WriteDiagnostics("frmTechniciansChooseJobLine.vb_tblJobList_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnJustClockOn_Click(sender As Object, e As System.EventArgs) Handles btnJustClockOn.Click
        Try
            ' The empty string tells the caller that no job line was chosen, unlike a row number.
            JobLine = ""
            Close()

        Catch ex As System.Exception
            WriteDiagnostics("frmTechniciansChooseJobLine.vb_btnJustClockOn_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
