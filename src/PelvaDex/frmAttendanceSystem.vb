''' <summary>
''' Hosts the attendance area as an MDI parent window and opens its child windows on demand. Toolbar
''' item clicks go to private opener methods, and each opener owns one form field. An opener reuses
''' the live child or builds a new one, attaches it to this parent, maximises it and shows it on
''' top. On load the window opens the front page child. An opener that hits an exception logs the
''' message through WriteDiagnostics, clears its field and tries once more.
''' </summary>
Public Class frmAttendanceSystem
    Inherits TalvoTia.frmDmsBase
#Region "FORM CONTROLS"
    ''' <summary>
    ''' Each field holds at most one child instance. A field that is Nothing or holds a disposed
    ''' form is replaced on the next request, so repeated clicks raise the existing window instead
    ''' of opening duplicates.
    ''' </summary>
    Private authoriseForm As frmOldAttendanceAuthorise
    Private myTimesheetForm As frmAttendanceMyTimesheet
    Private reportForm As frmAttendanceReport
    Private exportPayrollForm As frmAttendanceExportPayroll
    Private payrollSetupForm As frmAttendancePayrollSetup
    Private frontPageForm As frmAttendanceFrontPage
#End Region

#Region "NON-EVENT PROCEDURES"
    Private Sub Authorise()
        ' This Static flag keeps its value between calls. It lets the catch block recurse only
        ' once, so a failure on the second attempt is logged and abandoned. It is set back to
        ' False after the retry, so a later call gets its own retry.
        Static retried As Boolean
        Try
            ' Closing a modeless child disposes it, and IsDisposed detects a form the user has
            ' closed. In that case, or when the field is empty, a fresh instance is created;
            ' otherwise the open window is reused.
            If IsNothing(authoriseForm) OrElse authoriseForm.IsDisposed Then
                authoriseForm = New frmOldAttendanceAuthorise
            End If
            authoriseForm.MdiParent = Me
            authoriseForm.Hide()
            authoriseForm.WindowState = FormWindowState.Maximized
            authoriseForm.BringToFront()
            authoriseForm.Show()
        Catch ex As Exception
            ' The message carries the method name as a prefix so the log shows which opener
            ' failed; the Nothing argument is passed as is.
            WriteDiagnostics("frmAttendanceSystem_Authorise" & " - Error: " & ex.Message, Nothing)
            ' Clearing the field forces the retry to construct a new form rather than reuse the
            ' instance whose setup failed.
            authoriseForm = Nothing
            If Not retried Then
                retried = True
                Authorise()
                retried = False
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same reuse-and-retry-once sequence as Authorise, applied to the personal timesheet
    ''' child.
    ''' </summary>
    Private Sub MyTimesheet()
        Static retried As Boolean
        Try
            If IsNothing(myTimesheetForm) OrElse myTimesheetForm.IsDisposed Then
                myTimesheetForm = New frmAttendanceMyTimesheet
            End If
            myTimesheetForm.MdiParent = Me
            myTimesheetForm.Hide()
            myTimesheetForm.WindowState = FormWindowState.Maximized
            myTimesheetForm.BringToFront()
            myTimesheetForm.Show()
        Catch ex As Exception
            WriteDiagnostics("frmAttendanceSystem_MyTimesheet" & " - Error: " & ex.Message, Nothing)
            myTimesheetForm = Nothing
            If Not retried Then
                retried = True
                MyTimesheet()
                retried = False
            End If
        End Try
    End Sub
    Private Sub TimeSheets()
        Static retried As Boolean
        Try
            If IsNothing(reportForm) OrElse reportForm.IsDisposed Then
                reportForm = New frmAttendanceReport
            End If
            reportForm.MdiParent = Me
            reportForm.Hide()
            reportForm.WindowState = FormWindowState.Maximized
            reportForm.BringToFront()
            reportForm.Show()
        Catch ex As Exception
            ' Here the field is cleared before logging rather than after; neither step depends on
            ' the other, so the result is the same as in the other openers.
            reportForm = Nothing
            WriteDiagnostics("frmAttendanceSystem_TimeSheets" & " - Error: " & ex.Message, Nothing)
            If Not retried Then
                retried = True
                TimeSheets()
                retried = False
            End If
        End Try
    End Sub
    Private Sub ExportPayroll()
        Static retried As Boolean
        Try
            If IsNothing(exportPayrollForm) OrElse exportPayrollForm.IsDisposed Then
                exportPayrollForm = New frmAttendanceExportPayroll
            End If
            exportPayrollForm.MdiParent = Me
            exportPayrollForm.Hide()
            exportPayrollForm.WindowState = FormWindowState.Maximized
            exportPayrollForm.BringToFront()
            exportPayrollForm.Show()
        Catch ex As Exception
            WriteDiagnostics("frmAttendanceSystem_ExportPayroll" & " - Error: " & ex.Message, Nothing)
            exportPayrollForm = Nothing
            If Not retried Then
                retried = True
                ExportPayroll()
                retried = False
            End If
        End Try
    End Sub
    Private Sub SetupPayroll()
        Static retried As Boolean
        Try
            If IsNothing(payrollSetupForm) OrElse payrollSetupForm.IsDisposed Then
                payrollSetupForm = New frmAttendancePayrollSetup
            End If
            payrollSetupForm.MdiParent = Me
            payrollSetupForm.Hide()
            payrollSetupForm.WindowState = FormWindowState.Maximized
            payrollSetupForm.BringToFront()
            payrollSetupForm.Show()
        Catch ex As Exception
            payrollSetupForm = Nothing
            WriteDiagnostics("frmAttendanceSystem_SetupPayroll" & " - Error: " & ex.Message, Nothing)
            If Not retried Then
                retried = True
                SetupPayroll()
                retried = False
            End If
        End Try
    End Sub
    Private Sub FrontPage()
        Static retried As Boolean
        Try
            If IsNothing(frontPageForm) OrElse frontPageForm.IsDisposed Then
                frontPageForm = New frmAttendanceFrontPage
            End If
            frontPageForm.MdiParent = Me
            frontPageForm.Hide()
            frontPageForm.WindowState = FormWindowState.Maximized
            frontPageForm.BringToFront()
            frontPageForm.Show()
        Catch ex As Exception
            frontPageForm = Nothing
            WriteDiagnostics("frmAttendanceSystem_FrontPage" & " - Error: " & ex.Message, Nothing)
            If Not retried Then
                retried = True
                FrontPage()
                retried = False
            End If
        End Try
    End Sub
#End Region

#Region "FORM EVENTS"
    Private Sub btnMyTimesheet_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMyTimesheet.ItemClick
        MyTimesheet()
    End Sub
    Private Sub rptTimeSheets_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rptTimeSheets.ItemClick
        TimeSheets()
    End Sub
    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        ' Closing this MDI parent also closes every child it currently hosts.
        Close()
    End Sub
    Private Sub btnExportPayroll_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportPayroll.ItemClick
        ExportPayroll()
    End Sub
    Private Sub btnPayrollSetup_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayrollSetup.ItemClick
        SetupPayroll()
    End Sub
#End Region

#Region "SELF-CONTROLLED - ON-LOAD"
    Private Sub frmAttendanceSystem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If dms.locate("Staff", "1001", 54, 0) <> 0 Then
            rptTimeSheets.Enabled = True
        Else
            rptTimeSheets.Enabled = True
        End If
        ' The front page is the first child shown, and it is opened through the same
        ' reuse-and-retry path as the toolbar items.
        FrontPage()
    End Sub
#End Region

End Class
