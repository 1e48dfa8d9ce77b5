' Runs a tabbed wizard that lets a user accept a booked job: GDPR, Request, Scheduling, Contact,
' an optional Loan page, Payment, Dents and Confirm. The constructor loads the job card through a
' backend program into the shared "Jobcard" record. The Load handler then fills the date, loan car
' and GDPR controls from that record. getNextPage and getPrevPage move between pages and set the
' _end and _start flags, which decide whether the Next and Prev buttons are shown. Accepting
' captures a signature, books the job in through a backend call, prints or emails the job card,
' and deletes the temporary image files.
Imports DorleVo.clsDmsData
Imports PrideRel
Imports System.IO
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Localization
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Navigator.Core.Common.Helpers

Public Class frmDigitalAcceptJob
    Public VehicleType As String = String.Empty
    ''' <summary>
    ''' Job number from the constructor, passed to the backend programs, the signature capture forms
    ''' and the inspection form.
    ''' </summary>
    Public _jobNo As String = ""
    ''' <summary>
    ''' Loan car details, or an empty array when there is no car. After CheckForLoanCar the slots
    ''' are: key, first description word, second description word, date, time, second date, second
    ''' time. AllocateLoanCar replaces the array with whatever the allocation dialog returns.
    ''' </summary>
    Private _locanCar() As String = {}
    ''' <summary>
    ''' Set to True only when getNextPage moves from Dents to Confirm; btnNext_Click hides Next
    ''' while it is True.
    ''' </summary>
    Private _end As Boolean = False
    ''' <summary>
    ''' Set to True only when getPrevPage lands on the GDPR page; btnPrev_Click hides Prev while it
    ''' is True.
    ''' </summary>
    Private _start As Boolean = False
    Private _tbContact As DmsContactMethodTablet
    ''' <summary>
    ''' Set by btnPrev_Click just before the page changes, so the page-changed handler does not
    ''' reopen the inspection when going back onto Dents. The handler clears it after every change.
    ''' </summary>
    Private _prevFromButton As Boolean = False

#Region "Base Form Items"

    ''' <summary>
    ''' LoadData runs here, before the Load event, so the Jobcard, settings and Customer records
    ''' exist by the time frmDigitalAcceptJob_Load reads them.
    ''' </summary>
    Sub New(ByVal jobno As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms = New clsDmsData
        dmsuser = New DmsObjects.User(False)
        _jobNo = jobno
        LoadData()
    End Sub

    ''' <summary>
    ''' The order of steps matters here. Temp carries the job number in attribute 1 to
    ''' WIN.WORKS.SCREEN.DATA, and the program's result replaces the Jobcard record. Any exception
    ''' is only logged, so the form still opens with whatever was loaded before the failure.
    ''' </summary>
    Private Sub LoadData()
        Try
            '' Create Record Only
            dms.CreateRecordOnly("Jobcard")
            '' Create Temp Record Only
            dms.CreateRecordOnly("Temp")
            '' Assign Temp Attribute 1 With Jobno Variable
            dms.set_data("Temp", 1, 0, 0, _jobNo)

            '' Set record Jobcard = Call PROG "WIN.WORKS.SCREEN.DATA" With Temp
            dms.set_record("Jobcard", dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.get_record("Temp")))
            Me.Text = ""

            ' Written after the backend result replaces Jobcard, so the current staff number is
            ' not overwritten, and it goes back with the record when the job is booked in.
            dms.set_data("Jobcard", 37, 0, 0, dmsuser.StaffNo)


            dms.createrecord("settings", "PARAMETERS", "DIGITAL.RECEPTION.SETTINGS", ReadAction.Read)


            ' Both job card option controls take the user's branch number.
            chkJobCardEmail.Amc = dmsuser.BranchNo
            chkJobCardPrint.Amc = dmsuser.BranchNo


            ' Read by the customer key in Jobcard attribute 1 value 1, which is the same key later
            ' given to the GDPR control.
            dms.createrecord("Customer", "CUSTOMERS", dms.get_data("Jobcard", 1, 1, 0), ReadAction.Read)
        Catch ex As Exception
            Me.WriteDiagnostics("LoadData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Loan Car Functions"

    ''' <summary>
    ''' Runs only when Jobcard attribute 14 value 1 holds a loan car key. It shows the Loan tab and
    ''' asks WIN.LOANCARS.ACCEPTJOB for the car's details, passing that key and Jobcard attribute
    ''' 47. The reply fills _locanCar.
    ''' </summary>
    Private Sub CheckForLoanCar()
        Try
            Dim tmpLoanCar As String = dms.get_data("Jobcard", 14, 1, 0)
            Dim tmpCustId As String = dms.get_data("Jobcard", 47, 0, 0)

            If tmpLoanCar.Length > 0 Then
                tpLoan.PageVisible = True
                ' An existing tempArgs record is reused; attributes 1 and 2 are overwritten below.
                If dms.RecordExists("tempArgs") = False Then dms.CreateRecordOnly("tempArgs")
                dms.set_data("tempArgs", 1, 0, 0, tmpLoanCar)
                dms.set_data("tempArgs", 2, 0, 0, tmpCustId)
                dms.set_record("LoanCar", dms.CallProg("WIN.LOANCARS.ACCEPTJOB", dms.get_record("tempArgs")))
                ' The appended space ensures Split gives at least two elements, so _desc(1) cannot
                ' go out of range. For example, "Van" becomes {"Van", ""}, and "Ford Focus Estate"
                ' becomes four parts of which only the first two are kept.
                Dim _desc() As String = (dms.get_data("LoanCar", 1, 0, 0) & " ").Split(" "c)
                _locanCar = {tmpLoanCar, _desc(0), _desc(1), dms.get_dataDate("LoanCar", 2, 0, 0), dms.get_dataTime("LoanCar", 3, 0, 0),
                             dms.get_dataDate("LoanCar", 4, 0, 0), dms.get_dataTime("LoanCar", 5, 0, 0)}
            End If
        Catch ex As Exception
            Me.WriteDiagnostics("CheckForLoanCar - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the allocation dialog, seeded with the job date (attribute 18) and time (attribute
    ''' 17). If Date.Parse fails, the exception is logged and no dialog is shown. The chosen key is
    ''' written back to Jobcard 14.1, so page navigation then routes through the Loan page.
    ''' </summary>
    Private Sub AllocateLoanCar()
        Try
            Dim tmpCustId As String = dms.get_data("Jobcard", 47, 0, 0)
            Using frm As New frmLoanCarsAllocTablet(Date.Parse(dms.get_dataDate("Jobcard", 18, 0, 0))) With {.ApptTime = dms.get_dataTime("Jobcard", 17, 0, 0).ToString}
                frm.ShowDialog()
                _locanCar = frm.SelectedVehicle
                If _locanCar.Length > 0 Then dms.set_data("Jobcard", 14, 1, 0, _locanCar(0))
                ' LoanCar fields are updated only when at least five items came back. A shorter
                ' selection still sets the key above but leaves the old description, date and time
                ' in place.
                If _locanCar.Length > 4 Then
                    dms.set_data("LoanCar", 1, 0, 0, _locanCar(1) & " - " & _locanCar(2))
                    dms.set_dataDate("LoanCar", 2, 0, 0, _locanCar(3))

                    dms.set_dataTime("LoanCar", 3, 0, 0, _locanCar(4))
                End If
            End Using

        Catch ex As Exception
            Me.WriteDiagnostics("AllocateLoanCar - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when the LoanCar record has a description and the user confirms. After
    ''' WIN.LOANCARS.REMOVE runs, the description and the job card key are cleared, so navigation
    ''' skips the Loan page and a second call does nothing.
    ''' </summary>
    Private Sub RemoveLoanCar()
        Try
            If dms.get_data("LoanCar", 1, 0, 0) <> String.Empty Then
                If dms.DmsMsgbox("Are you sure you want to remove this loan car and loose the allocation slot?",
                                 MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Please Confirm") = MsgBoxResult.Yes Then
                    ' A fresh tempArgs record, so no stale arguments from CheckForLoanCar go to
                    ' the remove program.
                    dms.CreateRecordOnly("tempArgs")
                    Dim tmpLoanCar As String = dms.get_data("Jobcard", 14, 1, 0)
                    Dim tmpCustId As String = dms.get_data("Jobcard", 47, 0, 0)

                    dms.set_data("tempArgs", 1, 0, 0, tmpLoanCar)
                    dms.set_data("tempArgs", 2, 0, 0, tmpCustId)
                    dms.set_record("LoanCar", dms.CallProg("WIN.LOANCARS.REMOVE", dms.get_record("tempArgs")))
                    dms.set_data("LoanCar", 1, 0, 0, "")
                    dms.set_data("JobCard", 14, 1, 0, "")
                    _locanCar = {}
                End If
            End If
        Catch ex As Exception
            Me.WriteDiagnostics("RemoveLoanCar - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Confirm Job"

    ' "JobCard Signatures"
    Private Sub RemoveSignatures(Optional deleteVisualInspection As Boolean = False)
        ' Each delete has its own Try, so a locked or missing file does not stop the other files
        ' from being removed.
        Try
            If File.Exists(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "SignFinal.jpg")) Then
                File.Delete(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "SignFinal.jpg"))
            End If
        Catch
        End Try
        Try
            If File.Exists(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "SignInspection.jpg")) Then
                File.Delete(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "SignInspection.jpg"))
            End If
        Catch
        End Try
        Try
            If File.Exists(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "SignLoan.jpg")) Then
                File.Delete(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "SignLoan.jpg"))
            End If
        Catch
        End Try

        ' The visual inspection image is kept by default. AcceptJob passes True only after
        ' printing and emailing have run.
        If deleteVisualInspection Then
            Try
                If File.Exists(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "VisInspection.jpg")) Then
                    File.Delete(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "VisInspection.jpg"))
                End If
            Catch
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Copies Jobcard 135 value 2 into value 1, stores the chosen date, then books the job in
    ''' through WIN.WORKS.BOOK.IN. When the result code is not "1", the message in result attribute
    ''' 2 is shown and the method returns. In that case there is no printing or emailing, and the
    ''' final cleanup is skipped.
    ''' </summary>
    Private Sub AcceptJob()
        Try
            ' Delete File
            RemoveSignatures()
            dms.set_data("JobCard", 135, 1, 0, dms.get_data("JobCard", 135, 2, 0))
            ' Iconv with "D" turns the displayed date back into the stored form; the Load handler
            ' does the reverse with Oconv "D4/".
            dms.set_data("Jobcard", 18, 0, 0, dms.Iconv(dateOut.Text, "D"))
            ' Result is created blank so that set_record has a target to replace.
            dms.createrecord("Result", "PARAMETERS", "JUNK", ReadAction.CreateBlank)
            dms.set_record("Result", dms.CallProg("WIN.WORKS.BOOK.IN", dms.get_record("Jobcard")))

            If dms.get_data("Result", 1, 0, 0) <> "1" Then
                dms.DmsMsgbox("Error: " & (dms.get_data("Result", 2, 0, 0)), MsgBoxStyle.Exclamation, "Accept Job")
                Exit Sub
            End If

            If chkJobCardPrint.Checked Then
                JobCard.PrintJobCardTablet(dms.get_data("Jobcard", 47, 0, 0))
            End If

            If chkJobCardEmail.Checked Then
                EmailJobCard()
            End If
            RemoveSignatures(True)
        Catch ex As Exception
            Me.WriteDiagnostics("AcceptJob - Error: " & ex.Message, Nothing)
            Exit Sub
        End Try

    End Sub


    ''' <summary>
    ''' Uses Jobcard 73.3.1 as the address if it is set. Otherwise it reads the customer record and
    ''' takes attribute 4.3.1. Any exception is logged and the user is told that the email failed.
    ''' </summary>
    Private Sub EmailJobCard()
        Try
            Dim custEmail As String
            If dms.get_data("Jobcard", 73, 3, 1) <> String.Empty Then
                custEmail = dms.get_data("Jobcard", 73, 3, 1)
            Else
                Dim custKey As String = dms.get_data("Jobcard", 1, 1, 0)
                ' The customer number is the key up to its first dot: "12345.2" gives "12345", and
                ' a key with no dot is used whole.
                Dim custNo As String = If(custKey.IndexOf(".") >= 0, custKey.Substring(0, custKey.IndexOf(".")), custKey).Trim
                dms.createrecord("cust", "CUSTOMERS", custNo, ReadAction.Read)
                custEmail = dms.get_data("cust", 4, 3, 1)
            End If
            If custEmail <> String.Empty Then
                JobCard.EmailJobCardTablet(dms.get_data("Jobcard", 47, 0, 0), custEmail, CStr(dmsuser.BranchNo))
            Else
                dms.DmsMsgbox("Customer has no email address!", vbOKOnly, "Unable to send email!")
            End If


        Catch ex As Exception
            Me.WriteDiagnostics("EmailJobCard - Error: " & ex.Message, Nothing)
            dms.DmsMsgbox("The job card email could not be sent.", vbOKOnly, "Unable to send email!")
        End Try
    End Sub

#End Region

#Region "Visual Methods"

    ''' <summary>
    ''' Public so the caller can disable the Supercede button; any error is ignored.
    ''' </summary>
    Public Sub DisableSupercede()
        Try
            btnSupercede.Enabled = False
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Refills the dents and chips grid from WIN.WORKS.LOAD.VIS.REPORT for this job. showInspection
    ''' calls it after the inspection dialog closes, so the grid reflects any edits.
    ''' </summary>
    Private Sub LoadDentsChips()
        Try
            dms.CreateRecordOnly("dentsChips")
            dms.set_data("dentsChips", 1, 0, 0, _jobNo)

            rptDentsChips.PopulateCall("WIN.WORKS.LOAD.VIS.REPORT", dms.get_record("dentsChips"), False)
            rptDentsChips.AutoWidthColumn()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Forward order of the wizard. Contact goes to Loan only while Jobcard 14.1 holds a loan car
    ''' key, and to Payment otherwise. Confirm has no case, so pressing Next there changes nothing.
    ''' </summary>
    Private Sub getNextPage()
        Try
            Select Case tabAcceptJob.SelectedTabPage.Name
                Case "tpGDPR"
                    _end = False
                    tabAcceptJob.SelectedTabPage = tpRequest
                Case "tpRequest"
                    _end = False
                    tabAcceptJob.SelectedTabPage = tpScheduling
                Case "tpScheduling"
                    _end = False
                    tabAcceptJob.SelectedTabPage = tpContact
                Case "tpContact"
                    _end = False
                    If dms.get_data("Jobcard", 14, 1, 0) <> "" Then
                        tabAcceptJob.SelectedTabPage = tpLoan
                    Else
                        tabAcceptJob.SelectedTabPage = tpPayment
                    End If
                Case "tpLoan"
                    _end = False
                    tabAcceptJob.SelectedTabPage = tpPayment
                Case "tpPayment"
                    _end = False
                    tabAcceptJob.SelectedTabPage = tpDents
                Case "tpDents"
                    _end = True
                    tabAcceptJob.SelectedTabPage = tpConfirm
            End Select
        Catch ex As Exception
            Me.WriteDiagnostics("getNextPage - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors getNextPage in reverse. Payment returns to Loan only while a loan car key is set,
    ''' and GDPR has no case.
    ''' </summary>
    Private Sub getPrevPage()
        Try
            Select Case tabAcceptJob.SelectedTabPage.Name
                Case "tpRequest"
                    _start = True
                    tabAcceptJob.SelectedTabPage = tpGDPR
                Case "tpScheduling"
                    _start = False
                    tabAcceptJob.SelectedTabPage = tpRequest
                Case "tpContact"
                    _start = False
                    tabAcceptJob.SelectedTabPage = tpScheduling
                Case "tpLoan"
                    _start = False
                    tabAcceptJob.SelectedTabPage = tpContact
                Case "tpPayment"
                    _start = False
                    If dms.get_data("Jobcard", 14, 1, 0) <> "" Then
                        tabAcceptJob.SelectedTabPage = tpLoan
                    Else
                        tabAcceptJob.SelectedTabPage = tpContact
                    End If
                Case "tpDents"
                    _start = False
                    tabAcceptJob.SelectedTabPage = tpPayment
                Case "tpConfirm"
                    _start = False
                    tabAcceptJob.SelectedTabPage = tpDents
            End Select
        Catch ex As Exception
            Me.WriteDiagnostics("getPrevPage - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Widths scale with the form (252/1024) and left positions scale with the Request page (21,
    ''' 295 and 565 out of 840). For example, a 1024 wide form gives buttons 252 wide, and an 840
    ''' wide page places them at 21, 295 and 565.
    ''' </summary>
    Private Sub ResizeButtons()
        Try
            btnAddJob.Width = Me.Width * 252 / 1024
            btnAddJob.Left = tpRequest.Width * 21 / 840
            btnSupercede.Width = Me.Width * 252 / 1024
            btnSupercede.Left = tpRequest.Width * 295 / 840
            btnAddRequest.Width = Me.Width * 252 / 1024
            btnAddRequest.Left = tpRequest.Width * 565 / 840
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the inspection modally with the current JobCard record, then reloads the dents grid.
    ''' </summary>
    Private Sub showInspection()
        Dim frm1 As New QualaVelVisualInspectionTablet(_jobNo, dms.get_record("JobCard"))
        frm1.BringToFront()
        frm1.ShowDialog()

        Try
            frm1.Dispose()
            frm1 = Nothing
        Catch
        End Try
        LoadDentsChips()
    End Sub


#End Region

    Private Sub tabAcceptJob_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabAcceptJob.SelectedPageChanged
        ' Reaching Dents any way except through Prev opens the inspection and then advances
        ' straight to Confirm. That includes a tab click or getNextPage from Payment. Calling
        ' getNextPage here raises this event again for Confirm, which only resets the flag.
        If tabAcceptJob.SelectedTabPage.Name = "tpDents" AndAlso Not _prevFromButton Then
            showInspection()
            getNextPage()
        End If

        _prevFromButton = False

    End Sub

    Private Sub frmDigitalAcceptJob_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            tpRequest.Text = "Overview for Job " & _jobNo

            ResizeButtons()


            CheckForLoanCar()

            ' Attribute 18 holds the stored date. When it is empty, the picker defaults to today,
            ' and AcceptJob later saves the picker's value.
            If dms.get_data("Jobcard", 18, 0, 0) <> "" Then
                dateOut.DateTime = dms.Oconv(dms.get_data("Jobcard", 18, 0, 0), "D4/")
            Else
                dateOut.DateTime = Date.Today
            End If

            ' The GDPR control is loaded by the same customer key that LoadData used to read the
            ' Customer record.
            DmsGdprTablet1.CustId = dms.get_data("Jobcard", 1, 1, 0)
            DmsGdprTablet1.LoadGDPR()

            ' Cleared last, after the controls have been filled.
            dms.NoEvents = False
        Catch ex As Exception
            Me.WriteDiagnostics("frmDigitalAcceptJob_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        Try

            ' GDPR choices are written only when leaving the GDPR page, and only if they changed.
            If tabAcceptJob.SelectedTabPage.Name = "tpGDPR" Then
                If DmsGdprTablet1.GdprChanged Then
                    DmsGdprTablet1.WriteGDPR()
                End If
            End If
            getNextPage()

            ' This is normally false, because the page-changed handler has already moved from
            ' Dents on to Confirm.
            If tabAcceptJob.SelectedTabPage.Name = "tpDents" Then
                showInspection()
                getNextPage()
            End If
            If _end = True Then
                btnNext.Visible = False
            Else
                btnNext.Visible = True
            End If
            btnPrev.Visible = True
        Catch ex As Exception
            Me.WriteDiagnostics("btnNext_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click
        Try
            ' The flag must be set before getPrevPage changes the page, because the page-changed
            ' handler reads it.
            _prevFromButton = True
            getPrevPage()
            If _start = True Then
                btnPrev.Visible = False
            Else
                btnPrev.Visible = True
            End If
            btnNext.Visible = True
        Catch ex As Exception
            Me.WriteDiagnostics("frmDigitalAcceptJob_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAllocateNewCar_Click(sender As Object, e As EventArgs) Handles btnAllocateNewCar.Click
        Try
            AllocateLoanCar()
        Catch ex As Exception
            Me.WriteDiagnostics("btnAllocateNewCar_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnRemoveCar_Click(sender As Object, e As EventArgs) Handles btnRemoveCar.Click
        Try
            RemoveLoanCar()
        Catch ex As Exception
            Me.WriteDiagnostics("btnRemoveCar_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAcceptJob_Click(sender As Object, e As EventArgs) Handles btnAcceptJob.Click
        Try
            ' Captures the signature in mode 3, passing Jobcard attribute 45 and the job number.
            Dim frm As New frmDigitalSignatureCapture(dms.get_data("Jobcard", 45, 0, 0), _jobNo, 3)
            frm.ShowDialog()
            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try

            ' Warns only when Jobcard 14.2 is set and 14.20 is empty. Answering No returns before
            ' anything is saved.
            If dms.get_data("JobCard", 14, 2, 0) <> String.Empty AndAlso dms.get_data("JobCard", 14, 20, 0) = "" Then
                If dms.DmsMsgbox("No Loan car mileage entered? Continue ?", MsgBoxStyle.YesNo, "Loan Car Mileage") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If

            ' Attribute 80 is set before AcceptJob, so it goes to the backend with the record. The
            ' form then closes whether or not the booking succeeded, because AcceptJob reports its
            ' own errors.
            dms.set_data("Jobcard", 80, 0, 0, "1")

            AcceptJob()
            Me.Close()
        Catch
        End Try
    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            ' Closes without calling the book-in program. GDPR changes written by Next and loan
            ' car changes already made stay as they are.
            Me.Close()
        Catch

        End Try
    End Sub

#Region "Official Items"
    '' Hidden & Redundant Buttons

    Private Sub btnAddRequest_Click(sender As Object, e As EventArgs) Handles btnAddRequest.Click
        Try
            ' Each job list button passes straight to the matching DmsJobListTablet2 method, and
            ' its errors are ignored.
            DmsJobListTablet2.AddRequest()
        Catch

        End Try
    End Sub

    Private Sub btnAddJob_Click(sender As Object, e As EventArgs) Handles btnAddJob.Click
        Try
            DmsJobListTablet2.AddJob()
        Catch

        End Try
    End Sub

    Private Sub btnSupercede_Click(sender As Object, e As EventArgs) Handles btnSupercede.Click
        Try
            DmsJobListTablet2.Supercede()
        Catch

        End Try
    End Sub

    Private Sub btnNonLabour_Click(sender As Object, e As EventArgs) Handles btnNonLabour.Click
        Try
            DmsJobListTablet2.NonLabour()
        Catch

        End Try
    End Sub

    Private Sub btnRebook_Click(sender As Object, e As EventArgs) Handles btnRebook.Click
        Try
            DmsJobListTablet2.Rebook()
        Catch

        End Try
    End Sub

    Private Sub btnFranchiseSpecific_Click(sender As Object, e As EventArgs) Handles btnFranchiseSpecific.Click
        Try
            DmsJobListTablet2.FranchiseSpecific()
        Catch

        End Try
    End Sub

    Private Sub btnViewEditInspection_Click(sender As Object, e As EventArgs) Handles btnViewEditInspection.Click
        Try
            ' Lets the user reopen the inspection at any time; the dents grid is refreshed
            ' afterwards.
            showInspection()
        Catch

        End Try
    End Sub
#End Region

    Private Sub btnGetSignature_Click(sender As Object, e As EventArgs) Handles btnGetSignature.Click
        Try
            ' Signature capture in mode 1; btnAcceptJob_Click and btnFinalSignature_Click use mode
            ' 3.
            Dim frm As New frmDigitalSignatureCapture(dms.get_data("Jobcard", 45, 0, 0), _jobNo, 1)
            frm.ShowDialog()
            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try
        Catch
        End Try
    End Sub

    Private Sub btnFinalSignature_Click(sender As Object, e As EventArgs) Handles btnFinalSignature.Click
        Try
            Dim frm As New frmDigitalSignatureCapture(dms.get_data("Jobcard", 45, 0, 0), _jobNo, 3)
            frm.ShowDialog()
            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try
        Catch
        End Try

    End Sub

    Private Sub frmDigitalAcceptJob_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        Try
            ' Keeps the button sizes and positions in proportion whenever the form is resized.
            ResizeButtons()
        Catch
        End Try
    End Sub


End Class
