' Shows one marketing campaign's customers a page at a time in the DmsReport1 grid, and runs
' campaign actions against that list: server-side filtering, reselection, record removal, tasks,
' reports, letters, e-mail, SMS, Rostrvm export, merge and delete. Most state is shared through
' named dms records. "Campaign" holds the list number (1), description (2), record count (3), the
' "Records x-y" label (4) and the page's first (5) and last (6) record numbers, while "Mail" holds
' the list's marketing-preference settings in attribute 32. Each action fills a scratch record
' such as "tmp", passes it to a named server program through dms.CallProg and reads the reply from
' another record. Removal, reselection, cleanup filtering and merging reload the grid through
' ResetDisplay or PopulateData. While a server filter is active, Filter, BuildSelection,
' EditSelection and record removal refuse to run.
Imports System.Threading
Imports System.Text
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data
Imports EvlaTo
Imports DorleVo.clsDmsData
Imports DorleVo

Public Class frmNewMarketingViewCampaign
    ''' <summary>
    ''' Campaign list number, fixed for the life of the form; it keys the server calls and the
    ''' "Mail" record read in PopulateData.
    ''' </summary>
    Private ReadOnly _listNo As String
    Private ReadOnly _description As String

    ''' <summary>
    ''' Page size held as text: it starts at 250, is changed by NumberOfRecordsCBox, and "" means
    ''' paging is off; VB converts it when it is used in arithmetic, so it must hold numeric text or
    ''' be empty.
    ''' </summary>
    Private _qty As String
    Private Const MYID = "JalriTo.Marketing.NewCampaigns.frmNewMarketingViewCampaign.vb"

#Region "Filtering"

    ''' <summary>
    ''' The three looks of btnFilterCampaign; SetFilter maps each one to Enabled and a caption, and
    ''' the click handler later tells the states apart by that caption alone.
    ''' </summary>
    Private Enum FilterState
        Unfiltered = 1
        Filtered = 2
        NotEnabled = 3
    End Enum

    ''' <summary>
    ''' Set only when ShowServerFilter got a non-zero match count; paging then goes through
    ''' PopulateFiltered, and the selection-editing actions refuse to run.
    ''' </summary>
    Private _filtered As Boolean = False

    ''' <summary>
    ''' Name the server returned for the filtered set; PopulateFiltered, CreateTask and PrintReport
    ''' use it in place of _listNo while _filtered is set.
    ''' </summary>
    Private _filterName As String = String.Empty

#End Region

    Public Sub New(ByVal listNo As String, ByVal description As String, ByVal qty As Integer)

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The filter button is disabled before any data is loaded.
        SetFilter(FilterState.NotEnabled)
        Me._listNo = listNo
        Me._description = description
        ' The page size starts at 250 whatever qty is passed; the qty argument is stored instead
        ' as the initial record count in Campaign attribute 3.
        Me._qty = 250

        ' A fresh "Campaign" record is made for each form; attributes 1-3 are set here, and 5 and
        ' 6 are set by ResetDisplay when the form loads.
        dms.CreateRecordOnly("Campaign")
        dms.set_data("Campaign", 1, 0, 0, Me._listNo)
        dms.set_data("Campaign", 2, 0, 0, Me._description)
        dms.set_datanumeric("Campaign", 3, 0, 0, qty)
    End Sub

    Private Sub FrmNewMarketingViewCampaign_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            ' The Rostrvm export button and the iContact page are shown only to users who hold the
            ' matching licence.
            If dmsuser.HasLicence("Rostrvm") = True Then
                btnExportRostrvm.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnExportRostrvm.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            If dmsuser.HasLicence("iContact") = True Then
                pageIcontact.Visible = True
            Else
                pageIcontact.Visible = False
            End If
            ' ResetDisplay loads the first page, which also reads the "Mail" record and fills the
            ' GDPR controls through LoadGDPR.
            ResetDisplay()
            DmsReport1.AutoFilter = True
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.frmNewMarketingViewCampaign_Load - Error: " & ex.Message)
        End Try
    End Sub

#Region "Options"

    ''' <summary>
    ''' Fills the preference controls from "Mail" attribute 32: value 1 is the GDPRTy index, value 2
    ''' has subvalues 1-5 for the e-mail, SMS, letter, telephone and social-media flags, value 3 is
    ''' the GDPRtoc index, and value 4 is the include-opted-out flag.
    ''' </summary>
    Private Sub LoadGDPR()
        ' An empty value 1 is treated as never set, so every slot is first written as 0. Without
        ' this, the Convert.ToInt16 calls below would get empty text, which they reject.
        If dms.get_data("Mail", 32, 1, 0) = "" Then
            dms.set_data("Mail", 32, 1, 0, 0)
            dms.set_data("Mail", 32, 2, 1, 0)
            dms.set_data("Mail", 32, 2, 2, 0)
            dms.set_data("Mail", 32, 2, 3, 0)
            dms.set_data("Mail", 32, 2, 4, 0)
            dms.set_data("Mail", 32, 2, 5, 0)
            dms.set_data("Mail", 32, 3, 0, 0)

            dms.set_data("Mail", 32, 4, 0, "0")
        End If
        ' Index 2 hides MMethods here, but the value-4 test below sets the visibility again, so
        ' the final state follows value 4 alone.
        GDPRTy.SelectedIndex = dms.get_data("Mail", 32, 1, 0)
        If GDPRTy.SelectedIndex = 2 Then
            MMethods.Visible = False
        Else
            MMethods.Visible = True
        End If
        ' Each flag is stored as "0" or "1" text and passes through Int16 to Boolean, so any
        ' non-zero number ticks the box.
        Me.email.Checked = Convert.ToBoolean(Convert.ToInt16(dms.get_data("Mail", 32, 2, 1)))
        SMS.Checked = Convert.ToBoolean(Convert.ToInt16(dms.get_data("Mail", 32, 2, 2)))
        Letter.Checked = Convert.ToBoolean(Convert.ToInt16(dms.get_data("Mail", 32, 2, 3)))
        Telephone.Checked = Convert.ToBoolean(Convert.ToInt16(dms.get_data("Mail", 32, 2, 4)))
        SMedia.Checked = Convert.ToBoolean(Convert.ToInt16(dms.get_data("Mail", 32, 2, 5)))

        GDPRtoc.SelectedIndex = dms.get_data("Mail", 32, 3, 0)
        ' Value 4 is written by BuildSelection when the user includes customers who refused
        ' contact. "0" shows MMethods and any other value hides it.
        If dms.get_data("Mail", 32, 4, 0) = "" Then
            dms.set_data("Mail", 32, 4, 0, "0")
        End If
        If dms.get_data("Mail", 32, 4, 0) = "0" Then
            MMethods.Visible = True
        Else
            MMethods.Visible = False
        End If
    End Sub

#End Region



#Region "Print Letters"

    ''' <summary>
    ''' Asks the user for a letter file on the server, has the server build the letter data for this
    ''' list, and hands that data to WordMerge for printing.
    ''' </summary>
    Private Sub PrintLetters()
        Try

            Dim wm As New WordMerge
            ' An empty path means no file was chosen, and nothing is sent or printed.
            Dim s As String = wm.ChooseLetterFileOnServer
            If s <> "" Then
                dms.CreateRecordOnly("Letters")
                dms.CreateRecordOnly("tmp")
                ' Request layout: 1 the list number, 2 the letter file path, 3 the staff number.
                dms.set_data("tmp", 1, 0, 0, Me._listNo)
                dms.set_data("tmp", 2, 0, 0, s)
                dms.set_data("tmp", 3, 0, 0, _
                             dmsuser.StaffNo)
                dms.set_record("Letters", dms.CallProg("WIN.MAILSHOT.SEND.LETTER", dms.get_record("tmp")))

                wm.PrintLetters(dms.get_record("Letters"))

            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.PrintLetters - Error: " & ex.Message)
        End Try

    End Sub

#End Region

#Region "Email"

    Private Sub SendEmail()
        Try

            ' FormStart2 runs on its own single-threaded-apartment thread, which Windows Forms
            ' dialogs need. This method returns at once, and the editor, the prompts and the
            ' server call all happen on that thread.
            Dim startemail2 As New Thread(AddressOf FormStart2)
            startemail2.SetApartmentState(ApartmentState.STA)
            startemail2.Start()


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.SendEmail - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub FormStart2()

        Dim f As New frmEmailEditor
        ' The editor is opened in selection mode. Its clos property tells whether a template was
        ' picked: only 1 continues, and any other close leaves without a message.
        f.doubleclick1 = 1
        f.ShowDialog()

        Dim ID5 As String = ""
        ' The chosen template ID is read before the editor is disposed.
        ID5 = f.ID
        If f.clos <> 1 Then
            f.Dispose()
            f = Nothing
            Exit Sub
        End If

        f.Dispose()
        f = Nothing


        If ID5 = "" Then
            DmsMsgbox("You didn't choose Email Template.", MsgBoxStyle.OkOnly, "Email Template")
            Exit Sub
        End If
        Dim ans As MsgBoxResult

        ans = DmsMsgbox("Do you want to ignore marketing preferences? This will include customers which don't want to be contact by EMAIL.", MsgBoxStyle.YesNo, "Marketing Preferences")

        ' ff is sent to the server as the preference switch: 1 honours customers' contact
        ' preferences, and 0 ignores them, which happens only after two Yes answers.
        Dim ff As Integer
        If ans = MsgBoxResult.Yes Then
            ans = DmsMsgbox("Are you sure?", MsgBoxStyle.YesNo, "Marketing Preferences")
            If ans = MsgBoxResult.Yes Then
                ff = 0
            Else
                ff = 1
            End If
        Else
            ff = 1
        End If

        ' Branches are loaded so the user's branch entry can be sent; branch n sits at attribute
        ' n+1, so BranchNo 0 reads attribute 1.
        dms.createrecord("Branches", "PARAMETERS", "BRANCHES.ALL", clsDmsData.ReadAction.Normal)
        Dim servername As String = dms.GetDmsServerName

        ' Request layout: 1.1 the campaign list number, 1.2 ff, 2 the template ID, 3 the branch
        ' entry, 4 the user's e-mail for the completion notice, 5 the server name, 6 the staff
        ' number.
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 1, 0, dms.get_data("Campaign", 1, 0, 0))
        dms.set_data("tmp", 1, 2, 0, ff)
        dms.set_data("tmp", 2, 0, 0, ID5)
        dms.set_data("tmp", 3, 0, 0, dms.get_data("Branches", dmsuser.BranchNo + 1, 1, 0))
        dms.set_data("tmp", 4, 0, 0, dmsuser.Email)
        dms.set_data("tmp", 5, 0, 0, servername)
        dms.set_data("tmp", 6, 0, 0, dmsuser.StaffNo)
        dms.CreateRecordOnly("result")
        dms.set_record("result", dms.CallProg("WIN.SEND.EMAIL.LIST", dms.get_record("tmp")))
        ' A reply of "1" means the server accepted the job; any other reply shows nothing.
        If dms.get_data("result", 1, 0, 0) = "1" Then
            DmsMsgbox("Emails will be sent. The email will be sent to (" & dmsuser.Email & "), when it's finished.", MsgBoxStyle.OkOnly, "Email")
        End If

    End Sub

#End Region

#Region "SMS2"

    ''' <summary>
    ''' SendSms starts this on a worker thread, but the method at once re-invokes itself on the UI
    ''' thread. Invoke blocks that worker until the whole body has finished, so the dialogs and the
    ''' progress panel run on the UI thread.
    ''' </summary>
    Private Sub FormStartSMS()

        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(AddressOf FormStartSMS))
            Exit Sub
        End If

        Try

            Dim ws As New EvlaTo.WordMerge
            ' The account balance is read before the message dialog opens, and both balance checks
            ' below use this one reading.
            Dim ts As Double = ws.CheckSmsBalance
            Dim frm As New frmSmsMessageNew
            If frm.ShowDialog() = DialogResult.OK Then
                Dim smsid As String
                Dim msgText As String
                Dim ff As Integer
                Dim ans As MsgBoxResult


                ans = DmsMsgbox("Do you want to ignore marketing preferences? This will include customers which don't want to be contact by SMS.", MsgBoxStyle.YesNo, "Marketing Preferences")

                If ans = MsgBoxResult.Yes Then
                    ans = DmsMsgbox("Are you sure?", MsgBoxStyle.YesNo, "Marketing Preferences")
                    If ans = MsgBoxResult.Yes Then
                        ff = 0
                    Else
                        ff = 1
                    End If
                Else
                    ff = 1
                End If

                ' The progress panel is shown here, and each early exit below closes it again
                ' before leaving.
                Me.ShowProgressPanel()
                smsid = frm.smsID
                msgText = frm.smstext
                dms.CreateRecordOnly("sms")
                dms.CreateRecordOnly("tmpLink")
                dms.CreateRecordOnly("tmp")
                ' A non-empty lnk means the message carries a link, so one link is built for each
                ' customer through Service1.CL.
                If frm.lnk <> "" Then
                    Try
                        ' With preferences honoured, WIN.CHECK.GDPR is asked for the list's
                        ' customers on the SMS channel. Otherwise every customer in attribute 1 of
                        ' the campaign's cross-reference record is used.
                        If ff = 1 Then
                            dms.CreateRecordOnly("ttmp")
                            dms.set_data("ttmp", 1, 0, 0, Me._listNo)
                            dms.set_data("ttmp", 2, 0, 0, "SMS")
                            dms.set_record("lst", dms.CallProg("WIN.CHECK.GDPR", dms.get_record("ttmp")))
                            Dim lnk1 As String

                            Dim nav As New email.nav.Service1

                            For i As Integer = 1 To dms.get_Dcount("lst", 1)
                                ' The link key joins the SMS ID and the list number, so SMS "17"
                                ' on list "MS100" gives "17+MS100".
                                Dim vm As String = smsid & "+" & Me._listNo
                                lnk1 = nav.CL(dms.GetDmsServerName, dms.get_data("lst", 1, i, 0), vm)

                                ' Link i goes to tmpLink attribute 1, value i, which keeps it at
                                ' the same position as its customer; the whole attribute is sent
                                ' below.
                                dms.set_data("tmpLink", 1, i, 0, lnk1)
                            Next i
                        Else
                            dms.createrecord("camp", "CUSTOMERS.XREF,FOLLOW.UP.DATA", Me._listNo, clsDmsData.ReadAction.Normal)
                            Dim lnk1 As String

                            Dim nav As New email.nav.Service1

                            For i As Integer = 1 To dms.get_Dcount("camp", 1)
                                Dim vm As String = smsid & "+" & Me._listNo
                                lnk1 = nav.CL(dms.GetDmsServerName, dms.get_data("camp", 1, i, 0), vm)

                                dms.set_data("tmpLink", 1, i, 0, lnk1)
                            Next i
                        End If
                    Catch ex As Exception
                        WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.SendSms.Webserv - Error: " & ex.Message)
                    End Try
                End If

                ' Request layout: 1.1 the list number, 1.2 ff, 2 the links, 3 the SMS ID, 4 the
                ' server name, 5 the message text. The reply in "sms" holds one attribute per
                ' message to send.
                dms.set_data("tmp", 1, 1, 0, Me._listNo)
                dms.set_data("tmp", 1, 2, 0, ff)
                dms.set_data("tmp", 2, 0, 0, dms.get_data("tmpLink", 1, 0, 0))
                dms.set_data("tmp", 3, 0, 0, smsid)
                dms.set_data("tmp", 4, 0, 0, dms.GetDmsServerName)
                dms.set_data("tmp", 5, 0, 0, msgText)
                dms.set_record("sms", dms.CallProg("WIN.SEND.SMS.LIST", dms.get_record("tmp")))

                ' If the user declines to send over-long messages, the same server program is
                ' called with command "D" and "sms" value 1.5 to discard the prepared batch.
                If Me.Count = False Then
                    If DmsMsgbox("Some text message are longer than 160 chars. Do you want to send them anyway?", MsgBoxStyle.YesNo, "Length of SMS") = MsgBoxResult.No Then
                        dms.CreateRecordOnly("delete")
                        dms.set_data("delete", 1, 0, 0, "D")
                        dms.set_data("delete", 2, 0, 0, dms.get_data("sms", 1, 5, 0))
                        dms.set_record("sms", dms.CallProg("WIN.SEND.SMS.LIST", dms.get_record("delete")))
                        Me.CloseProgressPanel()
                        frm.Dispose()
                        frm = Nothing
                        Exit Sub
                    End If
                End If

                ' A balance below 4 stops sending before any cost is worked out.
                If ts < 4 Then
                    DmsMsgbox("You have less than minimum on the account. Please call Help Desk to top up account.", MsgBoxStyle.OkOnly, "Low Balance")
                    Me.CloseProgressPanel()
                    Exit Sub
                End If
                ' SMSPrice is divided by 100. For example, 300 messages at price 5 cost 300 × 0.05
                ' + 1 = 16, so a balance of 12 is refused; the 1 is a margin added to the cost.
                Dim sms_price As Double = ws.SMSPrice / 100
                If dms.get_Dcount("sms") * sms_price + 1 > ts Then
                    DmsMsgbox("You don't have enough found on the account to send this amount of SMS. Please call Help Desk to top up account.", MsgBoxStyle.OkOnly, "Low Balance")
                    Me.CloseProgressPanel()
                    Exit Sub
                End If

                ' After sending, command "H" with the staff number is passed to the same server
                ' program.
                ws.SendSms(dms.get_record("sms"))
                dms.CreateRecordOnly("history")
                dms.set_data("history", 1, 0, 0, "H")
                dms.set_data("history", 2, 0, 0, dmsuser.StaffNo)
                dms.set_record("history", dms.CallProg("WIN.SEND.SMS.LIST", dms.get_record("history")))

            End If
            Me.CloseProgressPanel()
            frm.Dispose()
            frm = Nothing

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.SendSms - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns False as soon as any message's text (value 14 of its attribute) is 160 or more
    ''' characters long; an empty "sms" record gives True.
    ''' </summary>
    Private Function Count() As Boolean
        Dim s As Integer = dms.get_Dcount("sms")
        For i As Integer = 1 To s
            If dms.get_data("sms", i, 14, 0).Length > 159 Then
                Count = False
                Exit Function
            End If
        Next i
        Count = True
    End Function

#End Region

    ''' <summary>
    ''' Uses the same worker-thread pattern as SendEmail; only errors from starting the thread are
    ''' logged here.
    ''' </summary>
    Private Sub SendSms()
        Try

            Dim startsms2 As New Thread(AddressOf FormStartSMS)
            startsms2.SetApartmentState(ApartmentState.STA)
            startsms2.Start()


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingCampaign.EmailEditor_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

#Region "New Filter"

    ''' <summary>
    ''' Any error while setting the button leaves it disabled with the default caption.
    ''' </summary>
    Private Sub SetFilter(ByVal state As FilterState)
        Try
            Select Case state
                Case FilterState.NotEnabled
                    With btnFilterCampaign
                        .Enabled = False
                        .Text = "Filter Campaign"
                    End With
                Case FilterState.Filtered
                    With btnFilterCampaign
                        .Enabled = True
                        .Text = "Remove Filter"
                    End With
                Case FilterState.Unfiltered
                    With btnFilterCampaign
                        .Enabled = True
                        .Text = "Filter Campaign"
                    End With
            End Select
        Catch
            With btnFilterCampaign
                .Enabled = False
                .Text = "Filter Campaign"
            End With
        End Try
    End Sub

    ''' <summary>
    ''' Runs the server-side filter dialog, applies the chosen parameters to this list on the
    ''' server, and loads the first page of the matching set.
    ''' </summary>
    Private Sub ShowServerFilter()
        Try
            Dim d As New frmServerSideFilter
            d.ShowDialog()
            ' A cancelled dialog or empty parameters changes nothing; the dialog is still
            ' disposed.
            If d.Cancelled = False And d.FilterParams <> "" Then
                dms.CreateRecordOnly("filters")
                dms.set_data("filters", 1, 0, 0, Me._listNo)
                dms.set_data("filters", 2, 0, 0, d.FilterParams)
                ' The button switches to "Remove Filter" before the server call; a zero result
                ' switches it back to Unfiltered below.
                SetFilter(FilterState.Filtered)
                dms.CreateRecordOnly("result")
                dms.PleaseWait("Applying filter...")
                dms.set_record("result", dms.CallProg("WIN.NEWMAILSHOT.APPLY.FILTER", dms.get_record("filters")))
                dms.PleaseWaitClear()
                ' Reply attribute 2 is the match count and attribute 1 is the name of the filtered
                ' set.
                If dms.get_datanumeric("result", 2, 0, 0) > 0 Then
                    Me._filtered = True
                    Me._filterName = dms.get_data("result", 1, 0, 0)
                    ' The "tmp" record is reused as the page request: 1 the filter name, 2 start
                    ' "1", 3 "249".
                    dms.set_data("tmp", 1, 0, 0, Me._filterName)

                    dms.set_data("Campaign", 5, 0, 0, "1")
                    dms.set_data("tmp", 2, 0, 0, dms.get_data("Campaign", 5, 0, 0))
                    dms.set_data("tmp", 3, 0, 0, "249")

                    ' The page end is capped at 250: 120 matches give 120, and 900 matches give
                    ' 250.
                    If dms.get_datanumeric("result", 2, 0, 0) < 250 Then
                        dms.set_datanumeric("Campaign", 6, 0, 0, dms.get_datanumeric("result", 2, 0, 0))
                    Else
                        dms.set_datanumeric("Campaign", 6, 0, 0, 250)
                    End If

                    If dms.get_datanumeric("Campaign", 6, 0, 0) > dms.get_datanumeric("Campaign", 4, 0, 0) Then
                        Dim t2 As Integer = dms.get_datanumeric("Campaign", 4, 0, 0)
                    Else
                        Dim t2 As Integer = dms.get_datanumeric("Campaign", 6, 0, 0)
                    End If

                    dms.set_data("Campaign", 4, 0, 0, "Records " & dms.get_data("Campaign", 5, 0, 0) & "-" & dms.get_data("Campaign", 6, 0, 0))

                    ' This load is not awaited, so the method goes on and disposes the dialog
                    ' while the grid is still filling.
                    DmsReport1.PopulateCallAsync("WIN.MAILSHOT.CUSTOMER.LIST", dms.get_record("tmp"))

                Else
                    Me._filtered = False
                    DmsMsgbox("The filtering has returned no data, campaign remains unchanged", MsgBoxStyle.Information, "No Results Returned")
                    SetFilter(FilterState.Unfiltered)
                End If
            End If
            d.Dispose()
            d = Nothing
        Catch ex As Exception
            WriteDiagnostics("JalriTo.Marketing.NewCampaigns.frmNewMarketingViewCampaign.vb - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the filter and disables the filter button. The page end comes from _qty capped at
    ''' 250, so "100" gives 100 while "" or "500" give 250; the page start is left unchanged. The
    ''' list is then reloaded unfiltered.
    ''' </summary>
    Private Sub RemoveFilter()
        Me._filterName = String.Empty
        Me._filtered = False
        SetFilter(FilterState.NotEnabled)
        If Me._qty <> "" AndAlso CDbl(Me._qty) < 250 Then
            dms.set_datanumeric("Campaign", 6, 0, 0, Me._qty)
        Else
            dms.set_datanumeric("Campaign", 6, 0, 0, 250)
        End If
        PopulateData()
    End Sub

    Private Sub btnFilterCampaign_Click(sender As Object, e As EventArgs) Handles btnFilterCampaign.Click
        ' The state is read back from the caption, so the captions set in SetFilter and this test
        ' must stay in step.
        If btnFilterCampaign.Text.ToUpper().StartsWith("REMOVE") = True Then
            RemoveFilter()
        Else
            ShowServerFilter()
        End If
    End Sub

#End Region

#Region "Filter"

    Private Sub Filter()
        Try
            If Me._filtered = True Then
                DmsMsgbox("Unable to clean-up the selection whilst a filter is active!", MsgBoxStyle.Exclamation, "Active Data Filter")
            Else
                ' The quantity the cleanup dialog reports is stored as the record count however
                ' the dialog was closed, and the page is then reloaded.
                Using f As New frmNewMarketingFilterMailshot(Me._listNo)
                    f.ShowDialog()
                    dms.set_data("Campaign", 3, 0, 0, f.Qty)
                    PopulateData()
                End Using
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.Filter - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "CreateTask"

    Private Sub CreateTask()
        Try
            Dim lst As String = Me._listNo

            ' While filtered, the task is created for the filtered set rather than the whole list.
            If Me._filtered = True Then
                lst = Me._filterName
            End If

            Using f As New frmNewMarketingCreateTask(lst)
                f.ShowDialog()
            End Using

            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.CreateTask - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PrintReport()
        Try
            Dim lst As String = Me._listNo

            If Me._filtered = True Then
                lst = Me._filterName
            End If

            Using f As New frmNewMarketingCreateReport(lst)
                f.ShowDialog()
            End Using
            ' After the report the filter is always cleared. RemoveFilter already calls
            ' PopulateData, so the list is loaded twice.
            RemoveFilter()
            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.PrintReport - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Queues a server job that rebuilds the campaign selection, records the opt-out choice in
    ''' "Mail", and closes the form; the result arrives later by e-mail.
    ''' </summary>
    Private Sub BuildSelection()
        Try
            Dim ans As MsgBoxResult
            If Me._filtered Then
                DmsMsgbox("Unable to build the selection whilst a filter is active!", MsgBoxStyle.Exclamation, "Active Data Filter")
            Else

                dms.CreateRecordOnly("tmp")
                ' Request layout: 1 the list number, 2 the staff number, 3 filter the existing
                ' selection ("1") or the whole database ("0"), 4 include opted-out customers, 5
                ' include archived customers.
                dms.set_data("tmp", 1, 0, 0, Me._listNo)
                dms.set_data("tmp", 2, 0, 0, dmsuser.StaffNo)

                ' With a record count of 0 there is nothing to narrow, so the whole database is
                ' used without asking.
                If dms.get_datanumeric("Campaign", 3, 0, 0) = 0 Then
                    dms.set_data("tmp", 3, 0, 0, "0")
                Else
                    ans = DmsMsgbox("Filter from existing selection (Yes) or from entire database (No)?", MsgBoxStyle.YesNo, "Filter Existing Selection")
                    If ans = MsgBoxResult.Yes Then
                        dms.set_data("tmp", 3, 0, 0, "1")
                    Else
                        dms.set_data("tmp", 3, 0, 0, "0")
                    End If
                End If

                ans = DmsMsgbox("Do you want to include customers that do not allow this type of contact?", MsgBoxStyle.YesNo, "Marketing Preferences")
                If ans = MsgBoxResult.Yes Then
                    ans = DmsMsgbox("Are you sure?", MsgBoxStyle.YesNo, "Marketing Preferences")
                    If ans = MsgBoxResult.Yes Then
                        dms.set_data("tmp", 4, 0, 0, "1")
                        ' The choice is also kept in "Mail" 32.4 and written back, so LoadGDPR
                        ' shows it next time; PopulateData read "Mail" with FollowLock.
                        dms.set_data("Mail", 32, 4, 0, "1")
                    Else
                        dms.set_data("tmp", 4, 0, 0, "0")
                        dms.set_data("Mail", 32, 4, 0, "0")
                    End If
                Else
                    dms.set_data("tmp", 4, 0, 0, "0")
                    dms.set_data("Mail", 32, 4, 0, "0")
                End If
                dms.WriteRecord("Mail")

                ans = DmsMsgbox("Do you want to include archived customers?", MsgBoxStyle.YesNo, "Marketing Preferences")
                If ans = MsgBoxResult.Yes Then

                    dms.set_data("tmp", 5, 0, 0, "1")
                Else
                    dms.set_data("tmp", 5, 0, 0, "0")
                End If
                dms.CreateRecordOnly("Result")
                dms.get_record("tmp").StringVal.Split(AM)


                Try
                    dms.CreateRecordOnly("tmpJob")
                    ' The job text is the program name, the user's e-mail and a title joined by
                    ' value marks, then an attribute mark and the whole request.
                    ' WIN.REPORT.POPULATE.EMAIL runs it and e-mails when done.
                    dms.get_record("tmpJob").StringVal = "WIN.MAILSHOT.RUN.SELECTION.V2" & VM & _
                             dmsuser.Email & _
                            VM & "Report from Marketing Campaign " & Me._listNo & _
                            AM & dms.get_record("tmp").StringVal
                    dms.CallProg("WIN.REPORT.POPULATE.EMAIL", dms.get_record("tmpJob"))

                    DmsMsgbox("Once Completed email will be sent to " & dmsuser.Email, MsgBoxStyle.Information, "Campaign Selection")

                Catch ex As exception
                    WriteDiagnostics("JalriTo.frmMarketingCreateReport.dmsbutton1_Click - Error: " & ex.Message)
                End Try
                ' The form closes once the job is queued, even when the inner call failed and was
                ' only logged.
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.BuildSelection - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "EditSelection"

    Private Sub EditSelection()
        Try

            If Me._filtered = True Then
                DmsMsgbox("Unable to edit the selection whilst a filter is active!", MsgBoxStyle.Exclamation, "Active Data Filter")
            Else
                Using f As New frmNewMarketingBuildCampaign(Me._listNo)
                    f.ShowDialog()
                End Using
                ResetDisplay()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.EditSelection - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "RemoveLines"

    ''' <summary>
    ''' Grid column 2 holding "1" marks a ticked row and column 0 holds its ID; the IDs go into
    ''' attribute 2 at value position -1. The server replies with the new record count in attribute
    ''' 2.
    ''' </summary>
    Private Sub BtnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click

        Try
            If Me._filtered = True Then
                DmsMsgbox("Unable to remove records whilst a filter is active!", MsgBoxStyle.Exclamation, "Active Data Filter")
            Else
                If DmsMsgbox("Remove selected records from mailshot?", MsgBoxStyle.YesNo, "Remove Records") = MsgBoxResult.Yes Then
                    dms.CreateRecordOnly("tmp")
                    dms.set_data("tmp", 1, 0, 0, Me._listNo)
                    Dim dv As DataView = DmsReport1.DataSource
                    For Each drv As DataRow In dv.Table.Rows
                        If drv(2) = "1" Then
                            dms.set_data("tmp", 2, -1, 0, drv(0))
                        End If
                    Next

                    dms.CreateRecordOnly("Result")
                    dms.set_record("Result", dms.CallProg("WIN.MAILSHOT.REMOVE.RECORDS", dms.get_record("tmp")))
                    dms.set_data("Campaign", 3, 0, 0, dms.get_data("Result", 2, 0, 0))
                    ResetDisplay()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btnRemove_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DeleteCampaign()
        Try
            If DmsMsgbox("Are you sure you wish to delete this campaign?", MsgBoxStyle.YesNo, "Delete Campaign") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, Me._listNo)
                dms.CallProg("WIN.MAILSHOT.DELETE", dms.get_record("tmp"))
                ' The form closes after the delete call because the campaign it shows has been
                ' removed.
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.DeleteCampaign - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Display"

    ''' <summary>
    ''' Returns to the unfiltered first page, records 1-250 whatever the page size is, then reloads.
    ''' </summary>
    Private Sub ResetDisplay()
        Try
            Me._filtered = False
            SetFilter(FilterState.NotEnabled)
            dms.set_datanumeric("Campaign", 5, 0, 0, 1)
            dms.set_datanumeric("Campaign", 6, 0, 0, 250)
            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.ResetDisplay - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This moves only while the page end is below the record count. With start 1, _qty "250" and a
    ''' count of 600, the new start is 251 and the end is 251 + 249 = 500.
    ''' </summary>
    Private Sub NextPage()
        Try
            If dms.get_datanumeric("Campaign", 6, 0, 0) < dms.get_datanumeric("Campaign", 3, 0, 0) Then
                dms.set_datanumeric("Campaign", 5, 0, 0, dms.get_datanumeric("Campaign", 5, 0, 0) + Me._qty)
                dms.set_datanumeric("Campaign", 6, 0, 0, dms.get_datanumeric("Campaign", 5, 0, 0) + (Me._qty - 1))

                If Me._filtered Then
                    PopulateFiltered()
                Else
                    PopulateData()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.NextPage - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PrevPage()
        Try
            ' From start 251 with _qty "250", 251 > 250 gives start 1 and end 250. Any start at or
            ' below the page size resets to 1.._qty.
            If dms.get_datanumeric("Campaign", 5, 0, 0) > Me._qty Then
                dms.set_datanumeric("Campaign", 5, 0, 0, dms.get_datanumeric("Campaign", 5, 0, 0) - Me._qty)
                dms.set_datanumeric("Campaign", 6, 0, 0, dms.get_datanumeric("Campaign", 5, 0, 0) + (Me._qty - 1))
            Else
                dms.set_datanumeric("Campaign", 5, 0, 0, 1)
                dms.set_datanumeric("Campaign", 6, 0, 0, Me._qty)
            End If
            If Me._filtered Then
                PopulateFiltered()
            Else
                PopulateData()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.PrevPage - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Try
            PrevPage()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btnPrev_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Try
            NextPage()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btnNext_Click - Error: " & ex.Message)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' As an Async Sub it is not awaited by callers; the label is written before the load, and the
    ''' record count is updated only once the grid has finished.
    ''' </summary>
    Private Async Sub PopulateFiltered()
        Try
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, Me._filterName)
            dms.set_data("tmp", 2, 0, 0, dms.get_data("Campaign", 5, 0, 0))
            dms.set_data("tmp", 3, 0, 0, Me._qty)
            If dms.get_datanumeric("Campaign", 6, 0, 0) > dms.get_datanumeric("Campaign", 4, 0, 0) Then
                Dim t2 As Integer = dms.get_datanumeric("Campaign", 4, 0, 0)
            Else
                Dim t2 As Integer = dms.get_datanumeric("Campaign", 6, 0, 0)
            End If

            dms.set_data("Campaign", 4, 0, 0, "Records " & dms.get_data("Campaign", 5, 0, 0) & "-" & dms.get_data("Campaign", 6, 0, 0))

            Await DmsReport1.PopulateCallAsync("WIN.MAILSHOT.CUSTOMER.LIST.V2", dms.get_record("tmp"))

            dms.set_data("Campaign", 3, 0, 0, DmsReport1.DataRowCount)
        Catch ex As exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.PopulateFiltered - Error: " & ex.message)
        End Try
    End Sub

    ''' <summary>
    ''' Each call rereads "Mail" under FollowLock, requests the page at the start from attribute 5
    ''' with _qty records, sets the label, refreshes the GDPR controls, then awaits the grid and
    ''' stores its row count.
    ''' </summary>
    Private Async Sub PopulateData()
        Try
            dms.createrecord("Mail", "FOLLOW.UP,MAILSHOT.LISTS", Me._listNo, clsDmsData.ReadAction.FollowLock)
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, Me._listNo)
            dms.set_data("tmp", 2, 0, 0, dms.get_data("Campaign", 5, 0, 0))
            dms.set_data("tmp", 3, 0, 0, Me._qty)
            If dms.get_datanumeric("Campaign", 6, 0, 0) > dms.get_datanumeric("Campaign", 4, 0, 0) Then
                Dim t As Integer = dms.get_datanumeric("Campaign", 4, 0, 0)
            Else
                Dim t As Integer = dms.get_datanumeric("Campaign", 6, 0, 0)
            End If
            ' The label overwrites attribute 4, for example "Records 1-250".
            dms.set_data("Campaign", 4, 0, 0, "Records " & dms.get_data("Campaign", 5, 0, 0) & "-" & dms.get_data("Campaign", 6, 0, 0))
            LoadGDPR()
            Await DmsReport1.PopulateCallAsync("WIN.MAILSHOT.CUSTOMER.LIST.V2", dms.get_record("tmp"))
            DmsReport1.AutoFilter = True
            ' NextPage compares against this count, which is taken from the grid after the load
            ' finishes.
            dms.set_data("Campaign", 3, 0, 0, DmsReport1.DataRowCount)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.PopulateData - Error: " & ex.Message)
        End Try
    End Sub

#Region "event handlers"

    ''' <summary>
    ''' Each ItemClick handler below hands off to one action and logs any failure under its own
    ''' name.
    ''' </summary>
    Private Sub btnReselect_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReselect.ItemClick

        Try
            EditSelection()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btnReselect_ItemClick - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnReselectMailshot_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReselectMailshot.ItemClick
        Try
            BuildSelection()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btnReselectMailshot_ItemClick - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnFilter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFilter.ItemClick
        Try
            Filter()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btnFilter_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPrintLetters_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintLetters.ItemClick
        Try
            PrintLetters()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btnPrintLetters_ItemClick - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnCreateTask_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreateTask.ItemClick
        Try
            CreateTask()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btnCreateTask_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReport.ItemClick
        Try
            PrintReport()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btnReport_ItemClick - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnDeleteMailshot_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDeleteMailshot.ItemClick
        Try
            DeleteCampaign()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btnDeleteMailshot_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btnClose_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSendEmail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSendEmail.ItemClick
        Try
            SendEmail()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btnSendEmail_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSendText_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSendText.ItemClick
        Try
            SendSms()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btnSendText_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends this list to the Rostrvm queue under a name the user types; reply attribute 1 = "1"
    ''' means success, and otherwise attribute 2 holds the error text.
    ''' </summary>
    Private Sub btnExportRostrvm_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportRostrvm.ItemClick
        Try
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("Result")
            dms.set_data("tmp", 1, 0, 0, Me._listNo)
            ' The typed name is passed as entered, including empty text.
            Dim listname As String = dms.InputBox("List Name", "Rostrvm List Name")
            dms.set_data("tmp", 2, 0, 0, listname)
            dms.set_record("Result", dms.CallProg("WIN.MAILSHOT.ROSTRVM.EXPORT", dms.get_record("tmp")))
            If dms.get_data("Result", 1, 0, 0) = "1" Then
                DmsMsgbox("Added to Rostrvm Queue", MsgBoxStyle.Information, "Export List to Rostrvm")
            Else
                DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Export List to Rostrvm")
            End If
        Catch ex As exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btnExportRostrvm_ItemClick - Error: " & ex.Message)
        End Try

    End Sub


    Private Sub btniContactEdit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btniContactEdit.ItemClick
        Try
            ' No campaign data is passed to iContact here.
            Dim es As New iContact
            es.CreateEmail()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btniContactEdit_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btniContactSend_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btniContactSend.ItemClick
        Try
            Dim es As New iContact
            es.SendEmail()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.btniContactSend_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Adds the note to customer history for this campaign's customers only when the dialog returns
    ''' OK.
    ''' </summary>
    Private Sub btnAddNote_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddNote.ItemClick

        Try
            Using f As New frmNewMarketingAddNoteCustomerHistory

                f.ShowDialog()

                If f.DialogResult = DialogResult.OK Then
                    dms.CreateRecordOnly("WriteNote")
                    dms.set_data("WriteNote", 1, 0, 0, Me._listNo)
                    dms.set_data("WriteNote", 2, 0, 0, dmsuser.StaffNo)
                    dms.set_data("WriteNote", 3, 0, 0, f.GetNote)

                    dms.PleaseWait("Adding note to customer history.")
                    dms.CallProg("WIN.ADD.CAMPAIGN.NOTE.CUSTOMER.HISTORY", dms.get_record("WriteNote"))
                    dms.PleaseWaitClear()
                End If
            End Using

        Catch ex As Exception
            WriteDiagnostics("JalriTo.Marketing.frmNewMarketingViewCampaign - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the e-mail editor with UseButton hidden, for editing templates without picking one to
    ''' send; unlike FormStart2, it runs on the calling thread.
    ''' </summary>
    Private Sub FormStart()

        Using f As New frmEmailEditor

            f.UseButton.Visible = False

            f.ShowDialog()

        End Using

    End Sub

    Private Sub EmailS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles EmailS.ItemClick

        Try
            FormStart()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingCampaign.EmailEditor_ItemClick - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub EmailR_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles EmailR.ItemClick

        Using f As New frmEmailReport
            ' The report gets the campaign number from Campaign attribute 1, which the constructor
            ' set from the list number.
            f.camp = dms.get_data("Campaign", 1, 0, 0)
            f.ShowDialog()
        End Using


    End Sub

    Private Sub DmsReport1_RowSelected(ByVal rowNo As Integer) Handles DmsReport1.RowSelected2
        Try
            Dim o As New Customer
            'When you double-click on the grid you get the customer number
            o.DisplayCustomer(DmsReport1(rowNo, 1), False)
        Catch ex As exception
            WriteDiagnostics("JalriTo.frmMarketingViewCampaign.DmsReport1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub EditletterButton_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles editletterButton.ItemClick

        Using f As New frmChooseLetterFile

            ' Opens the Docmail letter chooser in edit mode, so templates are changed rather than
            ' sent.
            f.LetterType = frmChooseLetterFile.LetterTypes.Docmail

            f.EditLetter = True

            f.Text = "Edit Letter Template"

            f.ShowDialog()

        End Using

    End Sub

    ''' <summary>
    ''' Sends a chosen Docmail letter to every customer in the grid: the server builds CSV lines
    ''' from the collected IDs, and DocMail sends them.
    ''' </summary>
    Private Sub SendLetterButton_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SendLetterButton.ItemClick

        Dim letter As String

        Using f As New frmChooseLetterFile

            f.LetterType = frmChooseLetterFile.LetterTypes.Docmail

            f.ShowDialog()

            letter = f.LetterName

        End Using

        dms.CreateRecordOnly("CollectedIDs")
        dms.set_data("CollectedIDs", 1, 0, 0, dmsuser.BranchNo)
        dms.set_data("CollectedIDs", 2, 0, 0, dmsuser.StaffNo)

        Dim dv As DataView = Me.DmsReport1.DataSource

        Dim counter As Integer = 0
        Dim customers As New List(Of String)
        ' Every row of the grid's table is taken, ticked or not, and numbered 1..n in attribute 3
        ' and in the customers list.
        For Each drv As DataRow In dv.Table.Rows
            counter += 1
            dms.set_data("CollectedIDs", 3, counter, 0, drv(1))
            customers.Add(drv(1))
        Next

        ' The collection is done first; an empty letter name or an empty grid then stops before
        ' anything is sent.
        If letter = "" Or counter = 0 Then
            Exit Sub
        End If

        dms.CreateRecordOnly("DocMailData")
        ' The server returns one CSV line per attribute, and the lines are joined with NewLine,
        ' with no trailing break.
        dms.set_record("DocMailData", dms.CallProg("WIN.DOCMAIL.CSV.MAKER", dms.get_record("CollectedIDs")))
        Dim sb As New System.Text.StringBuilder
        sb.Append(dms.get_data("DocMailData", 1, 0, 0))
        For c = 2 To dms.get_Dcount("DocMailData")
            sb.Append(Environment.NewLine)
            sb.Append(dms.get_data("DocMailData", c, 0, 0))
        Next

        Dim docmail As New DocMail(dmsuser.BranchNo, dmsuser.StaffNo, Me._listNo)

        Dim lttr As String = docmail.SendLetter(letter, sb, "Campaign", customers)

        ' An empty reply means success and "Cancel" is silent; any other reply is error text.
        If lttr = "" Then
            DmsMsgbox("Letters have been sent.", MsgBoxStyle.OkOnly, "Sending Letters")
        Else
            If lttr <> "Cancel" Then
                DmsMsgbox("There was some error sending letters:(" & lttr & "). Please contact Help Desk.", MsgBoxStyle.OkOnly, "DocMail Error")
            End If
        End If

    End Sub

    Private Sub NumberOfRecordsCBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles NumberOfRecordsCBox.SelectedIndexChanged

        ' Index 3 turns paging off: _qty becomes "", the page buttons are disabled, and the page
        ' end keeps its old value.
        If NumberOfRecordsCBox.SelectedIndex = 3 Then
            Me._qty = ""
            btnPrev.Enabled = False
            btnNext.Enabled = False
        Else
            ' The chosen size minus one becomes the page size and the page end, so "100" gives 99;
            ' the start then returns to 1.
            Me._qty = NumberOfRecordsCBox.Text - 1

            btnPrev.Enabled = True
            btnNext.Enabled = True
            dms.set_data("Campaign", 6, 0, 0, Me._qty)
        End If

        dms.set_data("Campaign", 5, 0, 0, 1)
        PopulateData()

    End Sub

    Private Sub MargeBarButton_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles MergeBarButton.ItemClick

        dms.CreateRecordOnly("Merge")
        ' Merge layout: 1 this campaign, 2 the campaign the user picks in the dialog.
        dms.set_data("Merge", 1, 0, 0, dms.get_data("Campaign", 1, 0, 0))

        Using f As New frmMergeCampaign

            f.ShowDialog()

            dms.set_data("Merge", 2, 0, 0, f.MargeId)

        End Using

        ' An empty pick means the dialog chose nothing, so no question is asked and nothing is
        ' merged.
        If dms.get_data("Merge", 2, 0, 0) <> "" Then
            If DmsMsgbox("Do you want to merge campaign number " & dms.get_data("Merge", 2, 0, 0) & " with this one?", MsgBoxStyle.YesNo, "Merge Campaigns") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("MergeAnsw")
                dms.set_record("MergeAnsw", dms.CallProg("WIN.MERGE.CAMPAIGNS", dms.get_record("Merge")))

                PopulateData()
            End If
        End If

    End Sub

End Class
