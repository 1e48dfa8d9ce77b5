' Edits one workshop loan car: a new one when the form is built without an Id, or an existing one
' loaded by Id, along with its unavailable periods, notes and history. All state lives in named
' dms records ("Id", "loancar", "unavabliableDates", "data", "response", "tmp") addressed by field
' and value position, which are sent to and filled by server programs through CallProg,
' CallProgAsync and the reports' PopulateCallAsync. Load starts the unavailable-period fetch, then
' HandleUpdateMethod picks the new or existing path. Saving goes through updateLoanCarData, and
' period edits go through updateAvaliablity, which reloads the periods afterwards.
' Retire-and-replace opens a second instance of this form as a dialog and reads CreatedLoanCarId
' from it before moving bookings and deleting the old car.
Imports DorleVo
Imports TalvoTia
Public Class frmWorkshopLoanCar
    ''' <summary>
    ''' Set by HandleUpdateMethod from whether Id field 1 was empty; it decides POST or PATCH in
    ''' DmsButton2_Click and the branch taken in UpdateLoanCar.
    ''' </summary>
    Private _isNew As Boolean = False
    ''' <summary>
    ''' Must be assigned by the caller before the form is shown; if it is Nothing, the For Each in
    ''' VrmLookup throws, the catch there logs it, and no lookup happens.
    ''' </summary>
    Public ExistingVrmList As String()
    ''' <summary>
    ''' Stays empty unless a POST save completes in updateLoanCarData; btnRetireReplace_Click treats
    ''' empty as the user having cancelled.
    ''' </summary>
    Private _createdLoanCarId As String = String.Empty
    Public ReadOnly Property CreatedLoanCarId As String
        Get
            Return _createdLoanCarId
        End Get
    End Property

    ''' <summary>
    ''' Filled in LoadExisting from res fields 6 and 7, one array element per VM-separated value.
    ''' </summary>
    Private _knownDatesOut As String()
    Private _knownDatesIn As String()
    ''' <summary>
    ''' Declared without a type; holds a 1-based value position, so report row 0 maps to position 1.
    ''' </summary>
    Private rownumber = 1

    ''' <summary>
    ''' Leaves Id field 1 empty, which HandleUpdateMethod reads as a new car.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        dms.CreateRecordOnly("Loan")
        dms.CreateRecordOnly("Id")
    End Sub

    ''' <summary>
    ''' The Id is also stored in Id field 1 so every later server call can send it.
    ''' </summary>
    Public Sub New(ByVal Id As String)
        InitializeComponent()
        dms.createrecord("Loan", "LOAN.CARS", Id)
        dms.CreateRecordOnly("Id")
        dms.set_data("Id", 1, , , Id)
    End Sub

    ''' <summary>
    ''' populateUnavaliable is an Async Sub and is not awaited, so it runs only up to its first
    ''' Await and HandleUpdateMethod then runs before the periods arrive; for a new car, Id field 1
    ''' is still empty when it is copied into the request, because "New" is set afterwards.
    ''' </summary>
    Private Sub frmWorkshopLoanCar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.createrecord("Features", "PARAMETERS", "LOAN.CAR.FEATURES")
        populateUnavaliable()
        dmsTxtId.Enabled = False
        HandleUpdateMethod()
    End Sub

    Private Sub dmsBtnVrm_Click(sender As Object, e As EventArgs) Handles dmsBtnVrm.Click
        'VRM lookup
        VrmLookup()
    End Sub

    ''' <summary>
    ''' The reason in field 3 must be non-blank before a new period is posted.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If String.IsNullOrWhiteSpace(dms.get_data("unavabliableDates", 3)) Then
            clsDmsData.DmsMsgbox("Please provide a reason.", MsgBoxStyle.Exclamation, "Missing Details")
            Exit Sub
        End If
        updateAvaliablity("POST")
    End Sub

    Private Sub dmsBtnCancel_Click(sender As Object, e As EventArgs) Handles dmsBtnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handle an update method for the form
    ''' </summary>
    Private Sub HandleUpdateMethod()
        Try
            MakeTableHeads()
            ' An empty Id means the parameterless constructor was used.
            If dms.get_data("Id", 1) = String.Empty Then
                Try
                    _isNew = True
                    dmsBtnVrm.Visible = True
                    btnRetireReplace.Visible = False
                    ' Placeholder Id until UpdateLoanCar or DmsButton2_Click takes a real number
                    ' from NextLoanCarNumber.
                    dms.set_data("Id", 1, , , "New")
                    dms.set_dataDate("Loan", 3, , , DateTime.Now.ToShortDateString())
                    dms.RefreshControls()
                Catch ex As Exception
                    WriteDiagnostics("Error loading form: " & ex.Message)
                    Me.Close()
                End Try
            Else
                Try
                    _isNew = False
                    dmsBtnVrm.Visible = False
                    dmsTextVrm.Enabled = False
                    btnRetireReplace.Visible = True
                    LoadExisting()
                    GetNotes()
                    GetHist()
                Catch ex As Exception
                    WriteDiagnostics("Error loading existing data: " & ex.Message)
                    ' LoadExisting logs and rethrows, so a failed load ends up here and closes the
                    ' form rather than showing partial data.
                    Me.Close()
                End Try
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopLoanCar.vb_HandleUpdateMethod - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Load the raw document data
    ''' </summary>
    Private Sub LoadExisting()
        Try
            'Open up the form parts
            OpenFormParts(True)

            'Load existing data in here
            If Not dms.RecordExists("tmp") Then
                dms.CreateRecordOnly("tmp")
            End If
            If Not dms.RecordExists("res") Then
                dms.CreateRecordOnly("res")
            End If
            ' The GET program takes the Id in tmp field 1, and its reply replaces res as a whole.
            dms.set_data("tmp", 1, , , dms.get_data("Id", 1))
            dms.set_record("res", dms.CallProg("WIN.LOANCARS.MAINT.GET", dms.get_record("tmp")))

            'Get general tab fields here.
            dms.set_data("loancar", 1, , , dms.get_data("res", 1))
            dms.set_data("loancar", 2, , , dms.get_data("res", 2))
            dms.set_dataDate("loancar", 3, , , dms.get_data("res", 3))

            'Get dates fields here.
            _knownDatesOut = dms.get_data("res", 6).Split(clsDmsData.VM)
            _knownDatesIn = dms.get_data("res", 7).Split(clsDmsData.VM)
            ' res fields 20–23 map to loancar fields 5–8; fields 5–7 are the trio checked in
            ' UpdateLoanCar, and field 8 is the VM-separated branch list.
            dms.set_data("loancar", 5, , , dms.get_data("res", 20))
            dms.set_data("loancar", 6, , , dms.get_data("res", 21))
            dms.set_data("loancar", 7, , , dms.get_data("res", 22))
            dms.set_data("loancar", 8, , , dms.get_data("res", 23))
            ' A car with no branches defaults to the current user's branch, the same default
            ' UpdateLoanCar and updateLoanCarData apply.
            If dms.get_data("loancar", 8) = String.Empty Then
                dms.set_data("loancar", 8, , , dmsuser.BranchNo)
            End If
            ' For display only, e.g. branches "01" VM "04" show as "01, 04".
            lblBranches.Text = dms.get_data("loancar", 8).Replace(clsDmsData.VM, ", ")

            'Get the features list here.
            Try
                Dim tmpList = dms.get_data("res", 5).Split(clsDmsData.VM)
                For i = 0 To tmpList.Length - 1
                    Dim tmp = Integer.Parse(tmpList(i))
                Next
            Catch ex As Exception
                WriteDiagnostics("Error loading features from file: " & ex.Message)
            End Try

            'Get other notes fields here
            dms.set_data("loancar", 4, , , dms.get_data("res", 15, 1))

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopLoanCar.vb_LoadExisting - Error: " & ex.Message)
            Throw
        End Try

    End Sub


    Private Sub OpenFormParts(ByVal OpenUp As Boolean)
        'This method is used to open or close the reset of the form if required.
    End Sub

    ''' <summary>
    ''' Any failure is swallowed and an empty string returned; DmsButton2_Click still posts with it,
    ''' and the empty id then reaches _createdLoanCarId, which retire-and-replace reads as
    ''' cancelled.
    ''' </summary>
    Private Function NextLoanCarNumber() As String
        Dim Result As String = String.Empty
        Try
            Result = dms.GetNextNumber("LOAN.CAR.NUMBER")
        Catch
        End Try
        Return Result
    End Function

    Private Sub VrmLookup()
        Try
            'Setup the dms
            Dim minoZa As New MinoZa.Hpi
            ' Matching is a case-insensitive prefix test, e.g. an existing "AB12CDE" with "ab12"
            ' typed prompts; answering Yes moves on to the next entry, so several matches prompt
            ' several times, and answering No clears the VRM and stops.
            If dms.get_data("loancar", 1) <> String.Empty Then
                'if customer vrm already exists in db, message user
                For Each vrm In ExistingVrmList
                    If vrm.ToUpper.StartsWith(dms.get_data("loancar", 1).ToUpper) Then
                        If clsDmsData.DmsMsgbox("This VRM has already been used to create a Loan Car vehicle. " _
                                            & "Do you want to continue adding a duplicate vehicle?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Duplicate Vehicle") _
                        = MsgBoxResult.No Then
                            dms.set_data("loancar", 1, , , String.Empty)
                            dms.RefreshControls()
                            dmsTextVrm.Focus()
                            Exit Sub
                        End If
                    End If
                Next
                'Do the lookup
                minoZa.DescriptiveCheck(dms.get_data("loancar", 1), True, True)
                dms.CreateRecordOnly("HpiVehicle")
                ' The customer record is built under a key made of "tmp" plus the machine name.
                dms.set_record("HpiVehicle", minoZa.BuildCustomerRecord("tmp" & System.Environment.MachineName))
                ' Model field 1 becomes values 1 to 8 of HpiVehicle field 1 joined by dots, so
                ' eight values a to h give "a.b.c.d.e.f.g.h".
                dms.set_data("Model", 1, , , dms.get_data("HpiVehicle", 1, 1) & "." & dms.get_data("HpiVehicle", 1, 2) & "." & dms.get_data("HpiVehicle", 1, 3) & "." & dms.get_data("HpiVehicle", 1, 4) & "." & dms.get_data("HpiVehicle", 1, 5) & "." & dms.get_data("HpiVehicle", 1, 6) & "." & dms.get_data("HpiVehicle", 1, 7) & "." & dms.get_data("HpiVehicle", 1, 8))
                dms.set_data("loancar", 2, , , DmsModel1.Text)
                Dim tmp = dms.get_record("HpiVehicle").StringVal.Split(clsDmsData.AM)
                ' After a successful lookup, the VRM box is disabled and the button hidden, so the
                ' lookup runs once per form.
                dmsTextVrm.Enabled = False
                dmsBtnVrm.Visible = False
                dms.set_dataDate("loancar", 3, , , DateTime.Now.ToShortDateString())
                dms.set_data("loancar", 1, , , dms.get_data("loancar", 1).ToUpper)
                DmsTextBox3.Focus()
            Else
                clsDmsData.DmsMsgbox("Please enter a vehicle registration number beforming performing the VRM lookup", MsgBoxStyle.Information, "VRM Lookup")
            End If

            'Finished with the hpi object.
            minoZa = Nothing

        Catch ex As Exception
            WriteDiagnostics("Error on VrmLookup: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Both paths send to WIN.LOANCARS.MAINT.SET with branch, staff, Id and model in fields 1–4 and
    ''' the whole loancar record in field 7, differing only in the status in field 5. The form
    ''' closes only when its path completes, because a caught error exits first.
    ''' </summary>
    Private Sub UpdateLoanCar()
        Try
            If _isNew Then
                Try
                    ' The new number is written into Id before newrec is built, so field 3 carries
                    ' the real number and not "New".
                    dms.set_data("Id", 1, , , NextLoanCarNumber())
                    If Not dms.RecordExists("newrec") Then
                        dms.CreateRecordOnly("newrec")
                    End If
                    dms.set_data("newrec", 1, , , dmsuser.BranchNo)
                    dms.set_data("newrec", 2, , , dmsuser.StaffName)
                    dms.set_data("newrec", 3, , , dms.get_data("Id", 1))
                    dms.set_data("newrec", 4, , , dms.get_data("model", 1))
                    dms.set_data("newrec", 5, , , "1") 'Set the status to available so that this is displayed in the reserve fleet.
                    If dms.get_data("loancar", 8) = String.Empty Then
                        dms.set_data("loancar", 8, , , dmsuser.BranchNo)
                    End If

                    If Not dms.RecordExists("upd") Then
                        dms.CreateRecordOnly("upd")
                    End If
                    dms.set_data("newrec", 7, , , dms.get_record("loancar").StringVal)
                    dms.set_record("upd", dms.CallProg("WIN.LOANCARS.MAINT.SET", dms.get_record("newrec")))
                    clsDmsData.DmsMsgbox(dms.get_data("upd", 2), MsgBoxStyle.Information, "Update Complete")
                Catch ex As Exception
                    WriteDiagnostics("Error updating new loan car: " & ex.Message)
                    Exit Sub
                End Try
            Else
                Try
                    'Handle record setting through the Framework.
                    If Not dms.RecordExists("updrec") Then
                        dms.CreateRecordOnly("updrec")
                    End If
                    dms.set_data("updrec", 1, , , dmsuser.BranchNo)
                    dms.set_data("updrec", 2, , , dmsuser.StaffName)
                    dms.set_data("updrec", 3, , , dms.get_data("Id", 1))
                    dms.set_data("updrec", 4, , , dms.get_data("model", 1))
                    dms.set_data("updrec", 5, , , "0") 'Set the status to UNavailable so that this is not displayed in the reserve fleet.

                    ' Unavailability fields 5, 6 and 7 are all-or-nothing, e.g. with 5 and 6
                    ' filled but 7 blank, the user is warned and nothing is sent.
                    If dms.get_data("loancar", 5) <> String.Empty Or dms.get_data("loancar", 6) <> String.Empty Or dms.get_data("loancar", 7) <> String.Empty Then
                        If dms.get_data("loancar", 6) = String.Empty Or dms.get_data("loancar", 5) = String.Empty Or dms.get_data("loancar", 7) = String.Empty Then
                            clsDmsData.DmsMsgbox("For updating unavailability please ensure all fields have been entered", MsgBoxStyle.Exclamation, "Missing Fields")
                            Exit Sub
                        End If
                    End If
                    dms.set_data("updrec", 7, , , dms.get_record("loancar").StringVal)
                    dms.set_record("upd", dms.CallProg("WIN.LOANCARS.MAINT.SET", dms.get_record("updrec")))
                    ' A non-empty upd field 2 holds the VM-separated numbers of double-booked
                    ' jobs, shown comma-separated.
                    If dms.get_data("upd", 2) <> "" Then
                        clsDmsData.DmsMsgbox("Please be advised that the setting of the unavailable period has double-booked future job allocations. " _
                                  & "The job numbers affected are:" & System.Environment.NewLine & System.Environment.NewLine _
                                  & dms.get_data("upd", 2).Replace(clsDmsData.VM, ", "), MsgBoxStyle.Exclamation, "Overlapping Dates")
                    Else
                        clsDmsData.DmsMsgbox("Amendments to Loan Car have been applied.", MsgBoxStyle.Information, "Update Complete")
                    End If
                Catch ex As Exception
                    WriteDiagnostics("Error updating existing loan car details: " & ex.Message)
                    Exit Sub
                End Try
            End If
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopLoanCar.vb_UpdateLoanCar - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub MakeTableHeads()

    End Sub

    Private Sub GetNotes()
        Try
            If Not dms.RecordExists("notes") Then
                dms.CreateRecordOnly("notes")
            End If
            If Not dms.RecordExists("tmp") Then
                dms.CreateRecordOnly("tmp")
            End If
            dms.set_data("tmp", 1, , , dms.get_data("Id", 1))
            ' PopulateCallAsync is not awaited here, so the method returns at once and errors
            ' raised after the call hands back its task do not reach this Catch; GetHist works the
            ' same way.
            rptNotes.PopulateCallAsync("WIN.LOANCARS.FULL.NOTES", dms.get_record("tmp"))
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopLoanCar.vb_GetNotes - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub GetHist()
        'Populate the history report
        Try
            If Not dms.RecordExists("tmp") Then
                dms.CreateRecordOnly("tmp")
            End If
            dms.set_data("tmp", 1, , , dms.get_data("Id", 1))
            rptHistory.PopulateCallAsync("WIN.LOANCARS.FULL.HISTORY", dms.get_record("tmp"))

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopLoanCar.vb_GetHist - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rptHistory_RowSelected(RowNo As Integer) Handles rptHistory.RowSelected

    End Sub

    Private Sub rptNotes_RowSelected(RowNo As Integer) Handles rptNotes.RowSelected

    End Sub
    ''' <summary>
    ''' The dialog is preloaded with the current VM-separated branch list, and its result is written
    ''' back only when not cancelled; it is disposed either way unless an exception occurs first.
    ''' </summary>
    Private Sub DmsButton1_Click_1(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            Dim frm = New frmBranchSelect
            frm.SelectedBranches = dms.get_data("loancar", 8)
            frm.ShowDialog()
            If Not frm.HasCancelled Then
                dms.set_data("loancar", 8, , , frm.SelectedBranches)
                lblBranches.Text = dms.get_data("loancar", 8).Replace(clsDmsData.VM, ", ")
            End If
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopLoanCar.vb_DmsButton1_Click_1 - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub datesReport_RowClicked(ByVal rowno As Integer)
        ' The report gives a zero-based row, and +1 turns it into the value position used by
        ' refreshValues and updateAvaliablity.
        rownumber = rowno + 1
        refreshValues()
    End Sub

    Private Sub refreshValues()
        ' The three unavailability boxes are pointed at the same value position before the
        ' refresh, so they show one row's values together.
        DmsTextBox7.Vmc = rownumber
        DmsTextBox6.Vmc = rownumber
        DmsTextBox8.Vmc = rownumber
        dms.RefreshControls()
    End Sub
    Private Sub updateBtn_Click(sender As Object, e As EventArgs)
        ' Sends the row chosen by rownumber as a PATCH; deleteBTN does the same as a DELETE.
        updateAvaliablity("PATCH")
    End Sub
    Private Sub deleteBTN_Click(sender As Object, e As EventArgs) Handles deleteBTN.Click
        updateAvaliablity("DELETE")
    End Sub

    ''' <summary>
    ''' Update the loan car data
    ''' </summary>
    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        ' loancar field 2, the model text, is filled by VrmLookup or LoadExisting and is required
        ' before any save.
        If String.IsNullOrWhiteSpace(dms.get_data("loancar", 2)) Then
            clsDmsData.DmsMsgbox("Please enter vehicle details before saving.", MsgBoxStyle.Exclamation, "Missing Details")
            Exit Sub
        End If
        If _isNew Then
            ' The new number is taken before the server call and kept in _createdLoanCarId once the
            ' call returns, so a parent form can read it through CreatedLoanCarId once the dialog closes.
            updateLoanCarData("POST", NextLoanCarNumber())
        Else
            updateLoanCarData("PATCH", dms.get_data("Id", 1))
        End If
    End Sub

    ''' <summary>
    ''' Retire the current loan car and replace it with a new one, moving all bookings across.
    ''' Opens a new blank loan car form, which handles the "New" record creation itself.
    ''' </summary>
    Private Sub btnRetireReplace_Click(sender As Object, e As EventArgs) Handles btnRetireReplace.Click
        Try
            ' Captured before the child dialog opens, because the confirmation, reassignment and
            ' deletion all need the old car's values.
            Dim currentId As String = dms.get_data("Id", 1)
            Dim currentVrm As String = dms.get_data("loancar", 1)

            If clsDmsData.DmsMsgbox("This will create a new loan car, move every current booking from #" & currentId & " (" & currentVrm & ") " _
                         & "across to it, then delete #" & currentId & ". Continue?",
                         MsgBoxStyle.YesNo, "Retire and Replace Loan Car") = MsgBoxResult.No Then
                Exit Sub
            End If

            'Open a fresh blank loan car form to collect the new vehicle details
            Dim newCarId As String = String.Empty
            ' The parameterless constructor leaves the child's Id empty, so it takes the new-car
            ' path; its POST save closes it, ending ShowDialog.
            Using frm As New frmWorkshopLoanCar()
                frm.ExistingVrmList = Me.ExistingVrmList
                frm.ShowDialog()
                newCarId = frm.CreatedLoanCarId
            End Using

            ' Empty when the child was closed without a completed POST.
            If String.IsNullOrEmpty(newCarId) Then
                clsDmsData.DmsMsgbox("No replacement car was created - reassignment cancelled.", MsgBoxStyle.Information, "Cancelled")
                Exit Sub
            End If

            'Create and populate reassign record
            dms.CreateRecordOnly("reassign")
            ' The request holds the old Id, the new Id and the staff name in fields 1–3; the
            ' reply's field 2 is shown to the user.
            dms.set_data("reassign", 1, , , currentId)
            dms.set_data("reassign", 2, , , newCarId)
            dms.set_data("reassign", 3, , , dmsuser.StaffName)

            'Call the terminal program to reassign bookings
            dms.set_record("reassign", dms.CallProg("WIN.LOANCARS.REASSIGN.BOOKINGS", dms.get_record("reassign")))
            clsDmsData.DmsMsgbox(dms.get_data("reassign", 2), MsgBoxStyle.Information, "Bookings Reassigned")

            'Delete the old loan car now that bookings have been moved
            dms.CreateRecordOnly("del")
            dms.set_data("del", 1, , , currentId)
            dms.set_data("del", 2, , , dmsuser.StaffName)
            dms.set_record("del", dms.CallProg("WIN.LOANCARS.DELETE", dms.get_record("del")))

            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopLoanCar.vb_btnRetireReplace_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub closeForm()
        Me.Close()
    End Sub

    Private Sub DmsTextBox6_DmsUpdated() Handles DmsTextBox6.DmsUpdated
        ' Only checked once Date From is present; a To earlier than From is cleared.
        ' DmsTextBox7_DmsUpdated mirrors this by clearing From.
        If dms.get_data("unavabliableDates", 2) < dms.get_data("unavabliableDates", 1) And dms.get_data("unavabliableDates", 1) <> "" Then
            clsDmsData.DmsMsgbox("The 'Date To' cannot be before the 'Date From'.", MsgBoxStyle.Exclamation, "Invalid Date Range")
            dms.set_data("unavabliableDates", 2, , , String.Empty)
            dms.RefreshControls()
            Exit Sub
        End If
    End Sub

    Private Sub DmsTextBox7_DmsUpdated() Handles DmsTextBox7.DmsUpdated
        If dms.get_data("unavabliableDates", 1) > dms.get_data("unavabliableDates", 2) And dms.get_data("unavabliableDates", 2) <> "" Then
            clsDmsData.DmsMsgbox("The 'Date From' cannot be after the 'Date To'.", MsgBoxStyle.Exclamation, "Invalid Date Range")
            dms.set_data("unavabliableDates", 1, , , String.Empty)
            dms.RefreshControls()
            Exit Sub
        End If
    End Sub

    'Async methods for loan car unavailability and updates
    ''' <summary>
    ''' Load the unavailable periods for the loan car into datesReport,
    ''' then retrieve them into the unavailable dates record.
    ''' </summary>
    Private Async Sub populateUnavaliable()
        ' The request carries the Id in field 1 and "GET" in field 6.
        dms.CreateRecordOnly("data")
        dms.set_data("data", 1, , , dms.get_data("Id", 1))
        dms.set_data("data", 6, , , "GET")
        ' Awaited, so the report is filled before the same request is sent to fetch the per-row
        ' period record.
        Await datesReport.PopulateCallAsync("WIN.WORKS.LOANCARS", dms.get_record("data"))

        dms.CreateRecordOnly("unavabliableDates")
        ' unavabliableDates then holds From, To and reason in fields 1–3, one value per row, which
        ' the date boxes and updateAvaliablity read by rownumber.
        dms.set_record("unavabliableDates", Await dms.CallProgAsync("WIN.WORKS.UPDATE.AVALIABLE", dms.get_record("data")))
    End Sub
    ''' <summary>
    ''' updates a string of unavailable dates for  loan car
    ''' </summary>
    ''' <param name="requestType"></param>
    Private Async Sub updateAvaliablity(ByVal requestType As String)
        'Handle record setting through the Framework.
        dms.CreateRecordOnly("data")
        dms.CreateRecordOnly("response")
        dms.set_data("data", 1, , , dms.get_data("Id", 1))
        ' rownumber picks which row is sent, e.g. 2 sends the second From, To and reason.
        dms.set_data("data", 2, , , CStr(rownumber))
        dms.set_data("data", 3, , , dms.get_data("unavabliableDates", 1, rownumber))
        dms.set_data("data", 4, , , dms.get_data("unavabliableDates", 2, rownumber))
        dms.set_data("data", 5, , , dms.get_data("unavabliableDates", 3, rownumber))
        dms.set_data("data", 6, , , requestType)
        dms.set_data("data", 7, , , dmsuser.StaffName)
        dms.set_data("data", 8, , , dms.get_data("loancar", 4))
        dms.set_record("response", Await dms.CallProgAsync("WIN.WORKS.UPDATE.AVALIABLE", dms.get_record("data")))
        clsDmsData.DmsMsgbox(dms.get_data("response", 2), MsgBoxStyle.Information, "Response")
        dms.RefreshControls()
        ' Reloads the periods; populateUnavaliable recreates the "data" record, which is safe here
        ' because this call's request has already completed.
        populateUnavaliable()
    End Sub
    ''' <summary>
    ''' creates or updates the loan car record
    ''' </summary>
    ''' <param name="requestType"></param>
    ''' <param name="id"></param>
    Private Async Sub updateLoanCarData(ByVal requestType As String, ByVal id As String)
        'Handle record setting through the Framework.
        dms.CreateRecordOnly("data")
        dms.CreateRecordOnly("response")
        ' Field layout: 1 id, 2 the whole loancar record as one string, 3 model, 5 first value of
        ' loancar field 3, 6 loancar field 4, 7 staff, 8 branches, 9 request type. Field 4 is not
        ' set.
        dms.set_data("data", 1, , , id)
        dms.set_data("data", 2, , , dms.get_record("loancar").StringVal)
        dms.set_data("data", 3, , , dms.get_data("model", 1))
        dms.set_data("data", 5, , , dms.get_data("loancar", 3, 1))
        dms.set_data("data", 6, , , dms.get_data("loancar", 4))
        dms.set_data("data", 7, , , dmsuser.StaffName)
        If dms.get_data("loancar", 8) = "" Then
            dms.set_data("loancar", 8, , , dmsuser.BranchNo)
        End If
        dms.set_data("data", 8, , , dms.get_data("loancar", 8))
        dms.set_data("data", 9, , , requestType)
        dms.set_record("response", Await dms.CallProgAsync("WIN.WORKS.UPDATE.LOANCAR", dms.get_record("data")))
        If requestType = "POST" Then
            _createdLoanCarId = id
        End If
        clsDmsData.DmsMsgbox(dms.get_data("response", 2), MsgBoxStyle.Information, "Response")
        dms.RefreshControls()
        ' A POST closes the form, which also ends the child dialog in retire-and-replace; a PATCH
        ' leaves the form open.
        If requestType = "POST" Then
            closeForm()
        End If
    End Sub

End Class
