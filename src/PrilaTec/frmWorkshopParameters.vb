''' <summary>
''' Acts as an MDI container that opens the workshop setup screens as maximised child windows. Each
''' opener keeps its child form in a Static local. Repeated clicks reuse the window that is already
''' open, and a window the user has closed (and so disposed) is replaced with a new form before it
''' is shown. Clicks arrive either from the DevExpress bar buttons, most of which call the shared
''' openers, or from a toolbar handler that maps button Tag strings to the same openers. Errors go
''' to WriteDiagnostics instead of being raised. The VHC designer button appears only when its
''' licence is held, and a branch change that alters the company closes every open child.
''' </summary>
Public Class frmWorkshopParameters

    ''' <summary>
    ''' The bar items used by the Load and click handlers below, such as VhcTemplateDesigner, exist
    ''' only after InitializeComponent has built them.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    '<summary>
    'Deal with selecting the tool bar function
    '</summary>
    '<remarks>
    '</remarks>
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)
        ' Exceptions from any opener end in the Catch below and are logged, so a failing screen
        ' does not stop this form. This includes MotBays, which has no Try of its own.
        Try

            ' The button's Tag is compared with the string codes below. A tag that matches no case
            ' does nothing. For example, a button tagged "3" opens the non-productive setup and
            ' one tagged "99" closes this form.
            Select Case e.Button.Tag
                Case "99"
                    'close
                    Me.Close()
                Case "0"
                    'Mot Bays
                    MotBays()
                Case "1"
                    'Labour Rates
                    LabourRates()
                Case "2"
                    'Job Codes
                    JobCodes()
                Case "3"
                    'Non Productive
                    NonProductive()
                Case "4"
                    ' email setup
                    EmailSetup()
                Case "5"
                    ' non labour cost setup
                    NonLabourSetup()
                Case "6"
                    ' warranty setup
                    WarrantySetup()
                Case "7"
                    ' Bodyshop Setup
                    BodyShopSetup()
                Case "8"
                    ' Tag "8" opens the shift (opening times) form, the same instance that
                    ' btnOpeningTimes opens.
                    Shifts()
                Case "9"
                    'Addl Statuses
                    JobStatus()
                Case "10"
                    'Holiday Reasons
                    Holidays()

            End Select

        Catch errException As Exception
            ' Only the exception message is logged, prefixed with the handler name; the user sees
            ' no error.
            WriteDiagnostics("frmWorkshopParameters.vb_ToolBar1_ButtonClick - Error: " & errException.Message, Nothing)
        End Try

    End Sub
    '<summary>
    'Open form for Mot Bay setup
    '/<summary>
    '/<remarks>
    '</remarks>
    Private Sub MotBays()
        ' Static keeps one instance per parent form across calls, created on first use. A second
        ' click therefore brings back the existing window instead of opening a duplicate.
        Static frmMots As New frmMotBaySetup

        ' A child the user has closed is disposed and cannot be shown again, so a fresh instance
        ' replaces it. The reference is never cleared in this form, so the IsDisposed test is what
        ' triggers re-creation.
        If IsNothing(frmMots) OrElse frmMots.IsDisposed Then
            frmMots = New frmMotBaySetup
        End If

        ' Assigning MdiParent needs this form to be an MDI container, otherwise WinForms throws.
        ' MotBays has no Try, so that error goes to whichever caller catches it.
        frmMots.MdiParent = Me
        frmMots.WindowState = FormWindowState.Maximized
        ' Bringing the child forward matters when it already exists behind other children. Show
        ' then makes a new instance visible.
        frmMots.BringToFront()
        frmMots.Show()

    End Sub

    '<summary>
    'Open form for Holidays (link to Diary)
    '/<summary>
    '/<remarks>
    '</remarks>
    Private Sub Holidays()

        Try
            ' Same reuse-or-recreate steps as MotBays, but inside its own Try, so a failure is
            ' logged under this method's name even when the caller has no Catch.
            Static frmHoliday As New frmHolidaySetup

            If IsNothing(frmHoliday) OrElse frmHoliday.IsDisposed Then
                frmHoliday = New frmHolidaySetup
            End If

            frmHoliday.MdiParent = Me
            frmHoliday.WindowState = FormWindowState.Maximized
            frmHoliday.BringToFront()
            frmHoliday.Show()

        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_Holidays - Error: " & errException.Message, Nothing)
        End Try

    End Sub
    '<summary>
    'Open form for additional job statuses
    '/<summary>
    '/<remarks>
    '</remarks>
    Private Sub JobStatus()

        Try
            ' btnJobStatus calls this without a Try, so the Catch here is the only one on that
            ' path.
            Static frmJobStat As New frmJobStatusSetup

            If IsNothing(frmJobStat) OrElse frmJobStat.IsDisposed Then
                frmJobStat = New frmJobStatusSetup
            End If

            frmJobStat.MdiParent = Me
            frmJobStat.WindowState = FormWindowState.Maximized
            frmJobStat.BringToFront()
            frmJobStat.Show()

        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_JobStatus - Error: " & errException.Message, Nothing)
        End Try

    End Sub
    '<summary>
    'Open form for Shift definition (Opening times)
    '/<summary>
    '/<remarks>
    '</remarks>
    Private Sub Shifts()
        Try
            ' Toolbar tag "8" and the opening-times bar button share this one instance, so either
            ' route brings forward the window the other opened.
            Static frmShift As New frmWorkshopShifts

            If IsNothing(frmShift) OrElse frmShift.IsDisposed Then
                frmShift = New frmWorkshopShifts
            End If

            frmShift.MdiParent = Me
            frmShift.WindowState = FormWindowState.Maximized
            frmShift.BringToFront()
            frmShift.Show()

        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_Shifts - Error: " & errException.Message, Nothing)
        End Try
    End Sub
    '<summary>
    'Open form for non labour cost setup
    '/<summary>
    '/<remarks>
    '</remarks>
    Private Sub NonLabourSetup()
        Try
            ' Reached from toolbar tag "5" and btnNonLabourCodes; both share this instance.
            Static frmNonLabour As New frmNonLabourSetup

            If IsNothing(frmNonLabour) OrElse frmNonLabour.IsDisposed Then
                frmNonLabour = New frmNonLabourSetup
            End If

            frmNonLabour.MdiParent = Me
            frmNonLabour.WindowState = FormWindowState.Maximized
            frmNonLabour.BringToFront()
            frmNonLabour.Show()

        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_NonLabourSetup - Error: " & errException.Message, Nothing)
        End Try
    End Sub
    '<summary>
    'Open form for non productive time setup
    '/<summary>
    '/<remarks>
    '</remarks>
    Private Sub NonProductive()
        Try
            ' Reached from toolbar tag "3" and btnNonProductive; the same reuse-or-recreate steps
            ' apply.
            Static frmNonProductive As New frmNonProductiveSetup

            If IsNothing(frmNonProductive) OrElse frmNonProductive.IsDisposed Then
                frmNonProductive = New frmNonProductiveSetup
            End If

            frmNonProductive.MdiParent = Me
            frmNonProductive.WindowState = FormWindowState.Maximized
            frmNonProductive.BringToFront()
            frmNonProductive.Show()

        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_NonProductive - Error: " & errException.Message, Nothing)
        End Try
    End Sub
    '<summary>
    'Open form for labour rate setup
    '/<summary>
    '/<remarks>
    '</remarks>
    Private Sub LabourRates()
        Try
            ' Toolbar tag "1" and btnLabourRates both reach this instance. Whichever route opened
            ' it, the other brings the same window to the front.
            Static frmLabourRate As New frmLabourRateSetup

            If IsNothing(frmLabourRate) OrElse frmLabourRate.IsDisposed Then
                frmLabourRate = New frmLabourRateSetup
            End If

            frmLabourRate.MdiParent = Me
            frmLabourRate.WindowState = FormWindowState.Maximized
            frmLabourRate.BringToFront()
            frmLabourRate.Show()

        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_LabourRates - Error: " & errException.Message, Nothing)
        End Try
    End Sub
    '<summary>
    'Open form for standard job code setup
    '/<summary>
    '/<remarks>
    '</remarks>
    Private Sub JobCodes()
        Try
            ' Reached from toolbar tag "2" and btnStdJobCodes; a closed job code window is rebuilt
            ' on the next call.
            Static frmJobCode As New frmJobCodeSetup

            If IsNothing(frmJobCode) OrElse frmJobCode.IsDisposed Then
                frmJobCode = New frmJobCodeSetup
            End If

            frmJobCode.MdiParent = Me
            frmJobCode.WindowState = FormWindowState.Maximized
            frmJobCode.BringToFront()
            frmJobCode.Show()

        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_JobCodes - Error: " & errException.Message, Nothing)
        End Try
    End Sub
    '<summary>
    'Open form for email setup
    '/<summary>
    '/<remarks>
    '</remarks>
    Private Sub EmailSetup()
        Try
            ' btnEmailSms calls this without its own Try and relies on the Catch here.
            Static frmEmail As New frmEmailSetup

            If IsNothing(frmEmail) OrElse frmEmail.IsDisposed Then
                frmEmail = New frmEmailSetup
            End If

            frmEmail.MdiParent = Me
            frmEmail.WindowState = FormWindowState.Maximized
            frmEmail.BringToFront()
            frmEmail.Show()

        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_EmailSetup - Error: " & errException.Message, Nothing)
        End Try
    End Sub
    '<summary>
    'Open form for warranty setup
    '/<summary>
    '/<remarks>
    '</remarks>
    Private Sub WarrantySetup()
        Try
            ' Reached from toolbar tag "6" and btnWarrantySetup.
            Static frmWarranty As New frmWarrantySetup

            If IsNothing(frmWarranty) OrElse frmWarranty.IsDisposed Then
                frmWarranty = New frmWarrantySetup
            End If

            frmWarranty.MdiParent = Me
            frmWarranty.WindowState = FormWindowState.Maximized
            frmWarranty.BringToFront()
            frmWarranty.Show()

        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_WarrantySetup - Error: " & errException.Message, Nothing)
        End Try
    End Sub
    '<summary>
    'Open form for body shop setup
    '/<summary>
    '/<remarks>
    '</remarks>
    Private Sub BodyShopSetup()
        Try
            ' btnBodyshop calls this without a Try, so this method's Catch is the only logging for
            ' it.
            Static frmBodyShop As New frmBodyshopSetup

            If IsNothing(frmBodyShop) OrElse frmBodyShop.IsDisposed Then
                frmBodyShop = New frmBodyshopSetup
            End If

            frmBodyShop.MdiParent = Me
            frmBodyShop.WindowState = FormWindowState.Maximized
            frmBodyShop.BringToFront()
            frmBodyShop.Show()

        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_BodyShopSetup - Error: " & errException.Message, Nothing)
        End Try
    End Sub
    'Open form for online booking system setup
    '/<summary>
    '/<remarks>
    '</remarks>
    Private Sub OnlineBooking()
        Try
            ' Reached only from btnOnlineBooking, because the toolbar dispatcher has no tag for
            ' this screen.
            Static frmOnline As New frmDmsOnlineParams

            If IsNothing(frmOnline) OrElse frmOnline.IsDisposed Then
                frmOnline = New frmDmsOnlineParams
            End If

            frmOnline.MdiParent = Me
            frmOnline.WindowState = FormWindowState.Maximized
            frmOnline.BringToFront()
            frmOnline.Show()

        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_OnlineBooking - Error: " & errException.Message, Nothing)
        End Try
    End Sub
    'Open form for Online Csi setup
    '/<summary>
    '/<remarks>
    '</remarks>
    Private Sub CsiOnline()
        Try
            ' The CSI setup opens only when hasLicence reports the CSI licence. Its result goes
            ' through CBool, so a value that cannot convert to Boolean throws, and the Catch below
            ' logs it.
            If CBool(dms.hasLicence("CSI")) = True Then
                ' A Static inside the If block still lasts across calls, but it is created only
                ' after the licence check has passed.
                Static frmOnlineCsi As New frmCsiSetup

                If IsNothing(frmOnlineCsi) OrElse frmOnlineCsi.IsDisposed Then
                    frmOnlineCsi = New frmCsiSetup
                End If

                frmOnlineCsi.MdiParent = Me
                frmOnlineCsi.WindowState = FormWindowState.Maximized
                frmOnlineCsi.BringToFront()
                frmOnlineCsi.Show()
            Else
                ' Without the licence the user sees a message box and no form is created.
                DorleVo.clsDmsData.DmsMsgbox("Failed on license code check", MsgBoxStyle.OkOnly, Nothing)
            End If

        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_CsiOnline - Error: " & errException.Message, Nothing)
        End Try
    End Sub

    Private Sub btnLabourRates_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLabourRates.ItemClick
        Try
            ' LabourRates already catches its own errors, so this outer Catch only sees exceptions
            ' thrown outside that method's Try.
            LabourRates()
        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_btnLabourRates_ItemClick - Error: " & errException.Message, Nothing)
        End Try
    End Sub

    Private Sub btnStdJobCodes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStdJobCodes.ItemClick
        Try
            JobCodes()
        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_btnStdJobCodes_ItemClick - Error: " & errException.Message, Nothing)
        End Try
    End Sub

    Private Sub btnNonLabourCodes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNonLabourCodes.ItemClick
        Try
            NonLabourSetup()
        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_btnNonLabourCodes_ItemClick - Error: " & errException.Message, Nothing)
        End Try
    End Sub

    Private Sub btnWarrantySetup_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWarrantySetup.ItemClick
        Try
            WarrantySetup()
        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_btnWarrantySetup_ItemClick - Error: " & errException.Message, Nothing)
        End Try
    End Sub

    Private Sub btnMotBays_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMotBays.ItemClick
        Try
            ' MotBays has no Try of its own, so this Catch is what logs its failures when it is
            ' opened from the bar.
            MotBays()
        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_btnMotBays_ItemClick - Error: " & errException.Message, Nothing)
        End Try
    End Sub

    Private Sub btnNonProductive_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNonProductive.ItemClick
        Try
            NonProductive()
        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_btnNonProductive_ItemClick - Error: " & errException.Message, Nothing)
        End Try
    End Sub

    Private Sub btnHoliday_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHoliday.ItemClick
        Try
            Holidays()
        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_btnHoliday_ItemClick - Error: " & errException.Message, Nothing)
        End Try
    End Sub

    Private Sub btnOpeningTimes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOpeningTimes.ItemClick
        Try
            Shifts()
        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_btnOpeningTimes_ItemClick - Error: " & errException.Message, Nothing)
        End Try
    End Sub

    Private Sub btnEmailSms_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEmailSms.ItemClick
        ' No Try here; EmailSetup logs its own errors, and the same holds for the next three bar
        ' handlers.
        EmailSetup()
    End Sub

    Private Sub btnBodyshop_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBodyshop.ItemClick
        BodyShopSetup()
    End Sub

    Private Sub btnJobStatus_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnJobStatus.ItemClick
        JobStatus()
    End Sub

    Private Sub btnOnlineBooking_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOnlineBooking.ItemClick
        OnlineBooking()
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        ' Closing this MDI parent also closes its open child setup forms.
        Me.Close()
    End Sub

    Private Sub btnCsiSetup_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCsiSetup.ItemClick
        ' The CSI licence is checked inside CsiOnline, so an unlicensed user gets a message on
        ' click. The Load handler takes a different approach for VHC by hiding that button.
        CsiOnline()
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' The company number is captured before the branch change so it can be compared with the
        ' value afterwards.
        Dim originalCompany As String = dmsuser.CompanyNo
        dmsuser.ChangeBranch()
        ' The status bar is refreshed whether or not the company actually changed.
        PopulateStatusBar()

        ' Only a real change of company closes the children; choosing the same company leaves
        ' every open setup screen as it was. Each closed child is disposed, so the openers'
        ' IsDisposed checks build fresh instances on the next click.
        If dmsuser.CompanyNo <> originalCompany Then
            For Each child As Form In MdiChildren
                child.Close()
            Next
        End If
    End Sub

    Private Sub DefaultJobLine_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles DefaultJobLine.ItemClick
        Try
            ' DefaultJobLines has no Try, so this Catch is the only place its failures are logged.
            DefaultJobLines()
        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_DefaultJobLine_ItemClick - Error: " & errException.Message, Nothing)
        End Try
    End Sub
    Private Sub DefaultJobLines()
        ' Same reuse-or-recreate steps as the other openers, but without a Try of its own.
        Static frmDefaultJobLine As New frmDefaultJobLine


        If IsNothing(frmDefaultJobLine) OrElse frmDefaultJobLine.IsDisposed Then
            frmDefaultJobLine = New frmDefaultJobLine
        End If

        frmDefaultJobLine.MdiParent = Me
        frmDefaultJobLine.WindowState = FormWindowState.Maximized
        frmDefaultJobLine.BringToFront()
        frmDefaultJobLine.Show()

    End Sub

    Private Sub VhcTemplateDesigner_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles VhcTemplateDesigner.ItemClick
        Try
            ' VhcTemplates has its own Catch, so this outer one only sees errors raised outside
            ' that method's Try.
            VhcTemplates()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_VhcTemplateDesigner_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    '<summary>
    'Open form for VHC template designer
    '/<summary>
    '/<remarks>
    '</remarks>
    Private Sub VhcTemplates()

        Try
            ' Reached only from the VhcTemplateDesigner bar item, which the Load handler hides and
            ' disables without the NAVIGATORVHC licence.
            Static frmVhcTemplates As New frmVHCTemplateDesigner

            If IsNothing(frmVhcTemplates) OrElse frmVhcTemplates.IsDisposed Then
                frmVhcTemplates = New frmVHCTemplateDesigner
            End If

            frmVhcTemplates.MdiParent = Me
            frmVhcTemplates.WindowState = FormWindowState.Maximized
            frmVhcTemplates.BringToFront()
            frmVhcTemplates.Show()

        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_VhcTemplates - Error: " & errException.Message, Nothing)
        End Try

    End Sub

    Private Sub frmWorkshopParameters_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The button is made visible and enabled with the licence, and hidden and disabled without
        ' it. Because both properties are set on each path, its state does not depend on how it
        ' was first configured.
        If CBool(dms.hasLicence("NAVIGATORVHC")) Then
            VhcTemplateDesigner.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            VhcTemplateDesigner.Enabled = True
        Else
            VhcTemplateDesigner.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            VhcTemplateDesigner.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Opens the next service date form directly in the handler, using the same reuse-or-recreate
    ''' steps as the opener methods instead of a separate method.
    ''' </summary>
    Private Sub btnNextServiceDate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNextServiceDate.ItemClick
        Try
            Static frnNextServiceDate As New frmNextServiceDate


            ' A next service date window the user has closed is disposed, so a new instance is
            ' built before it is attached and shown.
            If IsNothing(frnNextServiceDate) OrElse frnNextServiceDate.IsDisposed Then
                frnNextServiceDate = New frmNextServiceDate
            End If

            frnNextServiceDate.MdiParent = Me
            frnNextServiceDate.WindowState = FormWindowState.Maximized
            frnNextServiceDate.BringToFront()
            frnNextServiceDate.Show()

        Catch errException As Exception
            WriteDiagnostics("frmWorkshopParameters.vb_btnNextServiceDate_ItemClick - Error: " & errException.Message, Nothing)
        End Try
    End Sub
End Class
