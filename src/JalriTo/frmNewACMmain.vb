' Acts as an MDI container that hosts the contact and messaging screens as maximized child
' windows, opening the contact-methods screen as soon as it loads and again on reselect or branch
' change. Each ribbon button builds a new child form and shows it through the same steps: suspend
' layout, attach to this parent, maximize, show, resume layout. Failures while opening are caught
' and passed to WriteDiagnostics instead of being raised.
Imports TalvoTia.frmDmsBase

Public Class frmNewACMmain

    Dim branch As String

    Private Sub frmNewACMmain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        OpenForm()
    End Sub

    ''' <summary>
    ''' Creates a fresh FrmContactMethods on every call, so each call adds another child window
    ''' rather than reusing one that is already open.
    ''' </summary>
    Private Sub OpenForm()
        Dim frm As New FrmContactMethods
        Try
            With frm
                ' Layout stays suspended until the window state and visibility are set, so the
                ' child is laid out once at its maximized size.
                .SuspendLayout()
                ' MdiParent must be assigned before Show so the form opens inside this container
                ' rather than as a separate top-level window.
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedger.NominalJournal() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Reuses OpenForm, so reselecting opens another contact-methods child next to any that are
    ''' still open.
    ''' </summary>
    Private Sub btnReselect_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReselect.ItemClick
        OpenForm()
    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub


    Private Sub btnReselectMailshot_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReselectMailshot.ItemClick
        Dim frm As New frmMIMETOFleet
        Try
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedger.NominalJournal() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the template editor in the same way as the other children, but sets a mode value on it
    ''' first.
    ''' </summary>
    Private Sub EmailS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles EmailS.ItemClick
        Dim frm As New frmTemplateEditor
        ' Assigned before Show, so the editor already holds this value when its Load event runs.
        frm.typeOfform = 1
        Try
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedger.NominalJournal() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub EmailR_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SMSTemplate.ItemClick
        Dim frm As New frmSMSTemplateEditor
        Try
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedger.NominalJournal() - Error: " & ex.Message, Nothing)
        End Try
        ' Clears only the local reference; the child stays open because it is shown and attached
        ' to this MDI parent.
        frm = Nothing
    End Sub

    Private Sub SettingsBUT_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SettingsBUT.ItemClick
        Dim frm As New frmMIMETOSettings
        Try
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedger.NominalJournal() - Error: " & ex.Message, Nothing)
        End Try
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Unlike the other buttons, this handler has no Try block, so an exception while opening the
    ''' report form reaches the caller.
    ''' </summary>
    Private Sub btnReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReport.ItemClick

        Dim frm As New FrmMIMETOReportNew

        With frm
            .SuspendLayout()
            .MdiParent = Me
            .Hide()
            .WindowState = FormWindowState.Maximized
            .BringToFront()
            .Show()
            .ResumeLayout()
        End With
    End Sub

    Private Sub BtnSendEmail_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSendEmail.ItemClick
        Dim frm As New frmLetterTemplate

        Try
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedger.NominalJournal() - Error: " & ex.Message, Nothing)

        End Try
        frm = Nothing


    End Sub

    ''' <summary>
    ''' The branch is changed first so that the status bar and the reopened contact-methods screen
    ''' use the new selection.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try

            dmsuser.ChangeBranch()
            Me.PopulateStatusBar()
            OpenForm()
        Catch ex As Exception
            ' A failure in ChangeBranch skips both the status bar refresh and the reopen; only the
            ' message is logged.
            WriteDiagnostics("MIMETOMain change branch - Error: " & ex.Message, Nothing)
        End Try


    End Sub
End Class
