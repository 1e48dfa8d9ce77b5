' Part of the appraisal form: it handles the graphical inspection, where clicks on the vehicle
' picture become numbered marks listed in lvwAnnotation with editable comments. It also copies
' options and looked-up vehicle data into the "Appraisal" record held by dms, runs approval and
' rejection, recalculates values as fields change, sets tabs up on first paint, and prints.
' Approval and rejection post a note through a scratch "tmp" record and a server program. They
' then set status fields 5 to 7 before calling btnSave, which writes the record unless the form is
' view-only and then closes the form. The _calculating, _grphPop and _overallAssPop flags stop
' repeated or nested work.
Option Explicit On

Imports System.IO
Imports System.Windows.Forms
Imports System.Reflection
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports System.Net.Mail
Imports DorleVo
Imports DorleVo.clsDmsData
Imports PrideRel
Imports Customer

Partial Public Class frmAppraisal
    Inherits TalvoTia.frmDmsBase

#Region "Private Functions"

    ''' <summary>
    ''' Stores the texts of the checked options in lvwOpts in field 70, joined by the VM separator.
    ''' Checking "Sat Nav" and "Leather" stores "Sat Nav" VM "Leather"; with nothing checked an
    ''' empty string is stored and any earlier options are cleared.
    ''' </summary>
    Private Sub SaveOptions()
        Dim strOpts As String = String.Empty
        ' Debug trail, built up with AM separators and split on the first character of AM into
        ' separate lines for LogMemberEvents.
        Dim dbgString As String = "Enter SaveOptions"

        Try
            Dim iLim As Integer = lvwOpts.Items.Count - 1
            For i As Integer = 0 To iLim
                If lvwOpts.Items.Item(i).Checked Then
                    ' The separator goes only between items, so the stored value neither starts
                    ' nor ends with VM.
                    If strOpts.Length > 0 Then strOpts &= DorleVo.clsDmsData.VM
                    strOpts &= lvwOpts.Items.Item(i).Text
                End If
            Next
            dms.data("Appraisal", 70) = strOpts

        Catch ex As Exception
            dbgString &= DorleVo.clsDmsData.AM & "Error: " & ex.Message
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser,
            MethodBase.GetCurrentMethod.Name))
        Finally
            ' Runs in Finally, so the options built so far are logged even when the loop or the
            ' store failed.
            dbgString &= DorleVo.clsDmsData.AM & "Options=" & strOpts
            Me.LogMemberEvents(_CLSID, "SaveOptions", dbgString.Split(CChar(DorleVo.clsDmsData.AM)))
        End Try

    End Sub

    ''' <summary>
    ''' Draws the mark at the position last saved by pbCar_MouseMove, not at coordinates taken from
    ''' the click itself.
    ''' </summary>
    Private Sub pbCar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbCar.Click
        _ctlClass.DrawCircle(_x, _y, QualaVelGraphics.PenSizes.Small)
        pbCar.Refresh()
    End Sub

    ''' <summary>
    ''' Adds a list row for the newest mark, using MarkCount both as the row's number and as the
    ''' index passed to the control. Column two is the annotation and column three the extra text.
    ''' </summary>
    Private Sub ShowAnnotation()
        Dim li As ListViewItem
        Dim sDef As String

        Try
            li = New ListViewItem
            li.Text = _ctlClass.MarkCount.ToString
            li.SubItems.Add(_ctlClass.GetAnnotation(_ctlClass.MarkCount))
            sDef = _ctlClass.GetAdditionalText(_ctlClass.MarkCount)
            If sDef Is Nothing Then sDef = String.Empty
            ' A missing or empty extra text shows the "Click to Add..." placeholder.
            ' lvwAnnotation_Click tests for this exact string, so both must be changed together.
            If sDef.Length = 0 Then sDef = "Click to Add..."
            li.SubItems.Add(sDef)
            lvwAnnotation.Items.Add(li)
        Catch ex As Exception
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser,
            MethodBase.GetCurrentMethod.Name))
            ShowError(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the pointer position moved 12 pixels up and left, ready for the next click to draw at.
    ''' </summary>
    Private Sub pbCar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbCar.MouseMove

        Me._x = e.X - 12
        Me._y = e.Y - 12

    End Sub

    Private Sub dmsBtnStartOver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnStartOver.Click
        Try
            Dim sFile As String = ""
            ' Val gives 0 for an empty or non-numeric field 10, so only a non-zero value picks the
            ' van picture; otherwise Reset gets an empty file name.
            If Val(dms.data("Appraisal", 10)) <> 0 Then sFile = "vanBlueprint.png"
            If _ctlClass IsNot Nothing Then
                _ctlClass.Reset(sFile)
                ' Clears the list together with the marks, so no row refers to a mark that Reset
                ' removed.
                lvwAnnotation.Items.Clear()
                Me.LogMemberEvents(_CLSID, "dmsBtnStartOver_Click", {"Resetting Graphical Inspection"})
            End If
        Catch ex As Exception
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser,
            MethodBase.GetCurrentMethod.Name))
        End Try
    End Sub

    Private Sub _ctlClass_Annotated(Text As String) Handles _ctlClass.Annotated
        ShowAnnotation()
    End Sub

    ''' <summary>
    ''' Clears the annotation list when the control reports an escaped selection.
    ''' </summary>
    Private Sub _ctlClass_SelectionEscaped() Handles _ctlClass.SelectionEscaped
        lvwAnnotation.Items.Clear()
    End Sub

    ''' <summary>
    ''' Appends a row for the given mark number with its new text; an existing row for that number
    ''' is not replaced here.
    ''' </summary>
    Private Sub _ctlClass_Reannotated(Text As String, ItemNumber As Integer) Handles _ctlClass.Reannotated
        Dim li As New ListViewItem
        Dim sDef As String
        Try
            li.Text = ItemNumber
            li.SubItems.Add(Text)
            sDef = _ctlClass.GetAdditionalText(ItemNumber)
            If sDef Is Nothing Then sDef = String.Empty
            ' Same placeholder rule as ShowAnnotation, so lvwAnnotation_Click treats these rows
            ' the same way.
            If sDef.Length = 0 Then sDef = "Click to Add..."
            li.SubItems.Add(sDef)
            lvwAnnotation.Items.Add(li)
        Catch ex As Exception
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser,
            MethodBase.GetCurrentMethod.Name))
            ShowError(ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnDelSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        dmsBtnDelSelected.Click

        Try
            lvwAnnotation.SuspendLayout()

            ' Walks from the last row back to the first so removing a mark cannot shift the rows
            ' still to be checked; each row passes the mark number it shows in its first column.
            For iMarks As Integer = lvwAnnotation.Items.Count - 1 To 0 Step -1
                If lvwAnnotation.Items.Item(iMarks).Checked Then
                    ' The row's first column holds the mark number given by ShowAnnotation or
                    ' _ctlClass_Reannotated, and CInt turns it back into the index for RemoveAt.
                    _ctlClass.RemoveAt(CInt(lvwAnnotation.Items.Item(iMarks).Text))
                End If
            Next

            ' After the removals the whole list is emptied rather than only the checked rows, and
            ' then the control redraws its remaining marks.
            lvwAnnotation.Items.Clear()
            _ctlClass.Redraw()

            ' Runs only on success; an exception jumps past it to the handler.
            lvwAnnotation.ResumeLayout()

        Catch ex As Exception
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser,
            MethodBase.GetCurrentMethod.Name))
            ShowError(ex.Message)
        End Try

    End Sub

    Private Sub dmsBtnQuickUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnQuickUndo.Click
        Try
            ' Empties the list before undoing the last mark, as the delete and start-over handlers
            ' do.
            lvwAnnotation.Items.Clear()
            _ctlClass.UndoLast()
        Catch ex As Exception
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser,
            MethodBase.GetCurrentMethod.Name))
            ShowError(ex.Message)
        End Try
    End Sub

    Private Sub DmsBtnCheckCustomerVehicles_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            dms.PleaseWait("Checking database...")
            ' Creates the scratch and result records only when absent, so any earlier contents of
            ' "ownedVehicle" stay until the server call replaces them.
            If Not dms.RecordExists("tmp") Then dms.CreateRecordOnly("tmp")
            If Not dms.RecordExists("ownedVehicle") Then dms.CreateRecordOnly("ownedVehicle")
            dms.data("tmp", 1) = CustomerNumber
            ' Spaces are removed and letters uppercased, so "ab12 cde" is sent as "AB12CDE".
            dms.data("tmp", 2) = dmsTxtReg.Text.Replace(" ", "").ToUpper
            ' The whole "ownedVehicle" record is replaced by what the server program returns for
            ' the customer and registration in "tmp".
            dms.record("ownedVehicle") = dms.CallProg("WIN.CUSTOMER.APPRAISAL.OWNEDVEHICLE", dms.record("tmp"))
            dms.PleaseWaitClear()
        Catch ex As Exception
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser,
            MethodBase.GetCurrentMethod.Name))
            ShowError(ex.Message)
        End Try
    End Sub

    Private Sub lvwAnnotation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwAnnotation.Click
        Try
            Dim comment As String
            If lvwAnnotation.SelectedItems.Count > 0 Then
                If lvwAnnotation.SelectedItems(0) IsNot Nothing Then
                    ' Line breaks are removed before the text goes into the single-line edit box.
                    comment = lvwAnnotation.SelectedItems(0).SubItems(2).Text.Replace(vbCrLf, "")

                    If comment <> "Click to Add..." Then
                        txtCommentOnAnnotation.Text = comment
                        ' Selects the whole existing comment so that typing replaces it, while the
                        ' arrow keys still allow editing.
                        txtCommentOnAnnotation.SelectionStart = 0
                        txtCommentOnAnnotation.SelectionLength = Len(comment)
                    Else
                        ' For the placeholder the cell is blanked, so the edit box opens empty and
                        ' Enter on an empty box stores an empty comment.
                        lvwAnnotation.SelectedItems(0).SubItems(2).Text = ""
                    End If
                    txtCommentOnAnnotation.Visible = True
                    txtCommentOnAnnotation.Focus()
                End If
            End If
        Catch ex As Exception
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser,
            MethodBase.GetCurrentMethod.Name))
            ShowError(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Commits the edit on Enter: the text goes into the selected row's comment cell, the box is
    ''' hidden, and the row's mark number is parsed so the control stores the same text for that
    ''' mark.
    ''' </summary>
    Private Sub txtCommentOnAnnotation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
        txtCommentOnAnnotation.KeyDown

        Dim id As Integer
        Try
            If e.KeyCode = Keys.Enter Then
                ' Indexing SelectedItems(0) with no row selected raises an exception, which the
                ' handler below shows and logs.
                If lvwAnnotation.SelectedItems(0) IsNot Nothing Then
                    lvwAnnotation.SelectedItems(0).SubItems(2).Text = txtCommentOnAnnotation.Text.Replace(vbCrLf, "")
                    txtCommentOnAnnotation.Visible = False
                    ' The number comes from the row's first column, the mark number given when the
                    ' row was added.
                    id = Integer.Parse(lvwAnnotation.SelectedItems(0).Text)
                    If IsNumeric(id) Then
                        _ctlClass.SetAdditionalText(id, lvwAnnotation.SelectedItems(0).SubItems(2).Text)
                    End If
                End If
            End If
        Catch ex As Exception
            ShowError(ex.Message)
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser,
            MethodBase.GetCurrentMethod.Name))
        End Try

    End Sub

    Private Sub txtCommentOnAnnotation_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtCommentOnAnnotation.LostFocus

        ' Hiding and clearing on focus loss means each lvwAnnotation_Click starts again from the
        ' cell text; text typed without pressing Enter is dropped.
        Me.txtCommentOnAnnotation.Visible = False
        Me.txtCommentOnAnnotation.Text = ""
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
         btnSave.Click

        ' In view-only mode the record is not written but the form still closes; the approval and
        ' rejection handlers rely on this click to save and close.
        If Not _viewOnly Then WriteAppraisalRecord()
        Me.Close()

    End Sub

    ''' <summary>Vehicle data xfer method</summary>
    Private Sub SaveVehicleData()
        Try

            ' Copies 44 looked-up vehicle properties into positions 1 to 44 of field 223, in a
            ' fixed order that readers of the record must follow. An exception part way through is
            ' swallowed, leaving earlier positions written and later ones unchanged.
            dms.data("Appraisal", 223, 1) = VehicleData.Vehicle.AccelerationTo100KPHSecs
            dms.data("Appraisal", 223, 2) = VehicleData.Vehicle.BodyStyle
            ' Code lists come joined by VM; changing to SVM keeps the whole list inside one
            ' position of field 223 instead of spilling into new values.
            dms.data("Appraisal", 223, 3) = VehicleData.Vehicle.CapCodesStringVal.Replace(clsDmsData.VM, clsDmsData.SVM)
            dms.data("Appraisal", 223, 4) = VehicleData.Vehicle.CherishedTransferDate
            dms.data("Appraisal", 223, 5) = VehicleData.Vehicle.CO2
            dms.data("Appraisal", 223, 6) = VehicleData.Vehicle.ColourCurrent
            dms.data("Appraisal", 223, 7) = VehicleData.Vehicle.CombinedMake
            dms.data("Appraisal", 223, 8) = VehicleData.Vehicle.CombinedModel
            dms.data("Appraisal", 223, 9) = VehicleData.Vehicle.CombinedTransmission
            dms.data("Appraisal", 223, 10) = VehicleData.Vehicle.CombinedVIN
            dms.data("Appraisal", 223, 11) = VehicleData.Vehicle.EngineCapacity
            dms.data("Appraisal", 223, 12) = VehicleData.Vehicle.EngineNumber
            dms.data("Appraisal", 223, 13) = VehicleData.Vehicle.FuelComsumptionUrbanColdMPG
            dms.data("Appraisal", 223, 14) = VehicleData.Vehicle.FuelConsumptionCombined
            dms.data("Appraisal", 223, 15) = VehicleData.Vehicle.FuelConsumptionCombinedMPG
            dms.data("Appraisal", 223, 16) = VehicleData.Vehicle.FuelConsumptionExtraUrbanLtr100Km
            dms.data("Appraisal", 223, 17) = VehicleData.Vehicle.FuelConsumptionExtraUrbanMPG
            dms.data("Appraisal", 223, 18) = VehicleData.Vehicle.FuelConsumptionUrbanColdLtr100Km
            dms.data("Appraisal", 223, 19) = VehicleData.Vehicle.FuelType
            ' Same change of separator as the code list in position 3.
            dms.data("Appraisal", 223, 20) = VehicleData.Vehicle.GlassCodesStringVal.Replace(clsDmsData.VM, clsDmsData.SVM)
            dms.data("Appraisal", 223, 21) = VehicleData.Vehicle.GrossWeightKG
            dms.data("Appraisal", 223, 22) = VehicleData.Vehicle.KerbWeightMin
            dms.data("Appraisal", 223, 23) = VehicleData.Vehicle.LoadLengthForVans
            dms.data("Appraisal", 223, 24) = VehicleData.Vehicle.MaximumSpeedMPH
            dms.data("Appraisal", 223, 25) = VehicleData.Vehicle.MaximumTechnicallyPermissibleMass
            dms.data("Appraisal", 223, 26) = VehicleData.Vehicle.ModelYear
            dms.data("Appraisal", 223, 27) = VehicleData.Vehicle.NCAPAdult
            dms.data("Appraisal", 223, 28) = VehicleData.Vehicle.NCAPChild
            dms.data("Appraisal", 223, 29) = VehicleData.Vehicle.NCAPOverall
            dms.data("Appraisal", 223, 30) = VehicleData.Vehicle.NCAPPedestrian
            dms.data("Appraisal", 223, 31) = VehicleData.Vehicle.NCAPSafety
            dms.data("Appraisal", 223, 32) = VehicleData.Vehicle.ParticulatesGtoKm
            dms.data("Appraisal", 223, 33) = VehicleData.Vehicle.PayloadForVans
            dms.data("Appraisal", 223, 34) = VehicleData.Vehicle.RegistrationDate
            dms.data("Appraisal", 223, 35) = VehicleData.Vehicle.ScrappedRemovedMarker
            dms.data("Appraisal", 223, 36) = VehicleData.Vehicle.ScrappingDate
            dms.data("Appraisal", 223, 37) = VehicleData.Vehicle.ScrappingMarker
            dms.data("Appraisal", 223, 38) = VehicleData.Vehicle.Seats
            dms.data("Appraisal", 223, 39) = VehicleData.Vehicle.StartDateOfCurrentKeeper
            dms.data("Appraisal", 223, 40) = VehicleData.Vehicle.TechPermMaxTowableMassOfTrailer_Braked
            dms.data("Appraisal", 223, 41) = VehicleData.Vehicle.TechPermMaxTowableMassOfTrailer_Unbraked
            dms.data("Appraisal", 223, 42) = VehicleData.Vehicle.UnladenWeightForVans
            dms.data("Appraisal", 223, 43) = VehicleData.Vehicle.VrmCurr
            dms.data("Appraisal", 223, 44) = VehicleData.Vehicle.WheelbaseForVans

        Catch
        End Try
    End Sub


#End Region

    Private Sub btnApplyApproval_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
         btnApplyApproval.Click

        Try
            ' Only a sales manager approves here; for anyone else the click just sets the status
            ' in field 5 to "0".
            If Me._salesManagerFlag Then
                ' Approval stops with a message while field 4 is empty, and nothing else is
                ' changed.
                If dms.data("Appraisal", 4) = "" Then
                    DmsMsgbox("No Trade Value entered!", MsgBoxStyle.Exclamation, "Appraisal")
                    Exit Sub
                End If

                Dim cust As New Customer()
                cust.CustomerId = dms.data("Appraisal", 33)
                ' Field 5 "1" is what the Approved property reports as approved; fields 6 and 7
                ' record who acted and when.
                dms.data("Appraisal", 5) = "1"
                dms.data("Appraisal", 6) = TalvoTia.frmDmsBase.dmsuser.StaffNo
                dms.data("Appraisal", 7) = clsDmsData.Date()
                ' The scratch record is created afresh for the notification: position 2 carries
                ' field 2 of the appraisal, 3 the staff number, 4 the note, and 5 the customer id
                ' taken from field 33.
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1) = ""
                dms.data("tmp", 2) = dms.data("Appraisal", 2)
                dms.data("tmp", 3) = TalvoTia.frmDmsBase.dmsuser.StaffNo
                dms.data("tmp", 4) = "PX Appraisal Approved : "
                ' The user's note is appended to the fixed prefix; an empty answer still sends the
                ' prefix.
                dms.data("tmp", 4) &= dms.InputBox("Approval Note", "Note", "")
                dms.data("tmp", 5) = cust.CustomerId
                dms.data("tmp", 6) = "1"
                dms.CallProg("WIN.SALES.NOTIFY.APPROVAL", dms.record("tmp"))
                ' Saves through btnSave (skipped when view-only), which also closes the form
                ' before the Close that follows.
                btnSave.PerformClick()
                Me.Close()
            Else
                dms.data("Appraisal", 5) = "0"
            End If
        Catch ex As Exception
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser,
            MethodBase.GetCurrentMethod.Name))
        End Try

    End Sub

    ''' <summary>
    ''' Assigning this property with either value makes the form view-only: _viewOnly is set, the
    ''' save-without-close and provisional buttons are hidden, and every input group, the inspection
    ''' picture and its list are disabled.
    ''' </summary>
    Public WriteOnly Property appraisalViewOnly As Boolean
        Set(ByVal value As Boolean)
            _viewOnly = True
            btnSaveNotClose.Visible = False
            btnProv.Visible = False

            GroupBox1.Enabled = False
            GroupBox2.Enabled = False
            gbMainComments.Enabled = False
            gbFin.Enabled = False
            gbServInfo.Enabled = False
            gbCondDates.Enabled = False

            lvwOpts.Enabled = False

            GroupBox17.Enabled = False
            GroupBox11.Enabled = False
            GroupBox5.Enabled = False
            GroupBox8.Enabled = False
            GroupBox18.Enabled = False
            GroupBox19.Enabled = False
            pbCar.Enabled = False
            lvwAnnotation.Enabled = False
            DmsTextBox12.Enabled = False
            dmsBtnQuickUndo.Enabled = False
            dmsBtnStartOver.Enabled = False
            dmsBtnDelSelected.Enabled = False
            gbReadings.Enabled = False
            gbAttachments.Enabled = False
            gbChecklist.Enabled = False
            gbOverallAssessment.Enabled = False

            GroupBox2.Enabled = False
            GroupBox2.Enabled = False
            GroupBox2.Enabled = False
            GroupBox2.Enabled = False

        End Set
    End Property

    ''' <summary>
    ''' Setting true shows Approve and Reject and then clicks btnSave, which saves (unless
    ''' view-only) and closes the form. Setting false hides both buttons and relabels the approval
    ''' button.
    ''' </summary>
    Public Property SalesmanagerFlag As Boolean
        Set(ByVal value As Boolean)
            _salesManagerFlag = value
            If value Then
                btnApplyApproval.Text = "Approve"
                btnApplyApproval.Visible = True
                btnReject.Visible = True
                btnSave.PerformClick()
            Else
                btnApplyApproval.Visible = False
                btnReject.Visible = False
                btnApplyApproval.Text = "Request Approval"
                btnReject.Visible = False

            End If
        End Set
        Get
            Return _salesManagerFlag
        End Get
    End Property

    Public WriteOnly Property VehicleDataPlus As DynamicArray
        Set(ByVal value As DynamicArray)
            ' Stores the given array as the "vehicleDataPlus" record in dms.
            dms.record("vehicleDataPlus") = value
        End Set
    End Property

    ''' <summary>
    ''' Returns field 94 of the appraisal record, untyped.
    ''' </summary>
    Public ReadOnly Property PxAllowanceValue()
        Get
            Return dms.data("Appraisal", 94)
        End Get
    End Property

    ''' <summary>
    ''' Returns field 87 of the appraisal record, untyped.
    ''' </summary>
    Public ReadOnly Property PxSettlementValue()
        Get
            Return dms.data("Appraisal", 87)
        End Get
    End Property

    ''' <summary>
    ''' Sends the rejection note like an approval, then overwrites field 5 with "2" before saving.
    ''' Approved is therefore false afterwards, and the form closes in Finally even when a step
    ''' fails.
    ''' </summary>
    Private Sub btnReject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReject.Click
        Try
            Dim cust As New Customer()
            cust.CustomerId = dms.data("Appraisal", 33)
            dms.data("Appraisal", 5) = "1"
            dms.data("Appraisal", 6) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            dms.data("Appraisal", 7) = clsDmsData.Date()
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = ""
            dms.data("tmp", 2) = dms.data("Appraisal", 2)
            dms.data("tmp", 3) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            dms.data("tmp", 4) = "PX Appraisal Rejected : "
            dms.data("tmp", 4) &= dms.InputBox("Rejection Note", "Note", "")
            dms.data("tmp", 5) = cust.CustomerId
            dms.data("tmp", 6) = "1"
            dms.CallProg("WIN.SALES.NOTIFY.APPROVAL", dms.record("tmp"))

            dms.data("Appraisal", 5) = "2"
            dms.data("Appraisal", 6) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            dms.data("Appraisal", 7) = clsDmsData.Date()

            btnSave.PerformClick()
        Catch ex As Exception
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser,
            MethodBase.GetCurrentMethod.Name))
        Finally
            Me.Close()
        End Try

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PrintAppraisalForm()
    End Sub

    ''' <summary>
    ''' Returns the whole "Appraisal" record as held by dms.
    ''' </summary>
    Public ReadOnly Property Appraisal As DynamicArray
        Get
            Return dms.record("Appraisal")
        End Get
    End Property

    Public ReadOnly Property Approved As Boolean
        Get
            ' Only the exact value "1" in field 5 counts as approved; "0", "2" and empty all
            ' return False.
            If dms.data("Appraisal", 5) = "1" Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    ''' <summary>
    ''' Edits to DmsTextBox17, 14, 3 and 13 all rerun RFLCalc, which ends by recalculating the
    ''' offer.
    ''' </summary>
    Private Sub DmsTextBox17_DmsUpdated() Handles DmsTextBox17.DmsUpdated
        RFLCalc()
    End Sub

    Private Sub DmsTextBox14_DmsUpdated() Handles DmsTextBox14.DmsUpdated
        RFLCalc()
    End Sub

    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated
        RFLCalc()
    End Sub

    Private Sub DmsTextBox13_DmsUpdated() Handles DmsTextBox13.DmsUpdated
        RFLCalc()
    End Sub

    Private Sub dmsTxtPrepPaint_DmsUpdated() Handles dmsTxtPrepPaint.DmsUpdated
        CalcOffer()
    End Sub

    Private Sub dmsTxtPrepMech_DmsUpdated() Handles dmsTxtPrepMech.DmsUpdated
        CalcOffer()
    End Sub

    Private Sub dmsTxtPrepInt_DmsUpdated() Handles dmsTxtPrepInt.DmsUpdated
        CalcOffer()
    End Sub

    Private Sub dmsTxtOfferPr_DmsUpdated() Handles dmsTxtOfferPr.DmsUpdated
        ' Marks the valuation as changed before recalculating the offer.
        HasValuationChanged = True
        CalcOffer()
    End Sub

    Private Sub dmsTxtBookVal_DmsUpdated()
        CalcOffer()
    End Sub

    Private Sub dmsTxtMilAdj_DmsUpdated() Handles dmsTxtMilAdj.DmsUpdated
        CalcOffer()
    End Sub

    Private Sub dmsTxtGuidePr_DmsUpdated() Handles dmsTxtGuidePr.DmsUpdated
        CalcOffer()
    End Sub

    ''' <summary>
    ''' Sets field 93 to field 110 divided by field 109, times field 108, then recalculates the
    ''' offer. With 300, 12000 and 10000 the result is 300 / 12000 * 10000 = 250. _calculating stops
    ''' a nested call from running while one is in progress.
    ''' </summary>
    Private Sub RFLCalc()
        Dim iInvoice As Double
        Dim iKMActual As Integer
        Dim iKMLast As Integer
        Dim iKMPerAnnum As Double = 0
        If Not _calculating Then
            _calculating = True
            Try
                ' Only runs when DmsTextBox17, 14 and 13 all hold text; otherwise field 93 is left
                ' as it is and only the offer is recalculated.
                If DmsTextBox17.Text.Length > 0 AndAlso DmsTextBox14.Text.Length > 0 AndAlso DmsTextBox13.Text.Length > 0 Then
                    Try
                        iInvoice = Double.Parse(dms.data("Appraisal", 110))

                        iKMActual = Integer.Parse(dms.data("Appraisal", 109))
                        iKMLast = Integer.Parse(dms.data("Appraisal", 108))

                        ' A zero divisor or zero field 110 leaves the result at 0 instead of
                        ' dividing.
                        If iKMActual > 0 AndAlso iInvoice > 0 Then
                            iKMPerAnnum = ((iInvoice) / iKMActual) * iKMLast
                        End If

                        dms.data("Appraisal", 93) = iKMPerAnnum.ToString()
                    Catch ex As Exception
                        ' When parsing fails, the value at that point, 0 unless the division
                        ' finished, is still written, so field 93 never keeps a stale result.
                        dms.data("Appraisal", 93) = iKMPerAnnum.ToString()
                    Finally
                        ' Runs in Finally, so the controls show field 93 whether or not parsing
                        ' succeeded.
                        dms.RefreshControls()
                    End Try
                End If

                CalcOffer()
                _calculating = False

            Catch ex As Exception
                ShowError(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Sets field 205 to the sum of fields 84, 85 and 86, counting an empty field as 0. With
    ''' "1000", "" and "250" the offer is 1250.
    ''' </summary>
    Private Sub CalcOffer()
        Dim iInvAppr As Double = 0
        Dim iOOS As Double = 0
        Dim iCAP As Double = 0
        ' Each field is tested for empty first and only then parsed from its datanumeric value.
        If Not dms.data("Appraisal", 84) = "" Then iInvAppr = Double.Parse(dms.datanumeric("Appraisal", 84))
        If Not dms.data("Appraisal", 85) = "" Then iOOS = Double.Parse(dms.datanumeric("Appraisal", 85))
        If Not dms.data("Appraisal", 86) = "" Then iCAP = Double.Parse(dms.datanumeric("Appraisal", 86))

        Dim offer As Double = iInvAppr + iOOS + iCAP

        dms.data("Appraisal", 205) = offer

        dms.RefreshControls()
    End Sub

    Private Sub tpVehData_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _
                tpVehData.Paint

        ' Runs on every repaint of the tab, not only the first.
        PopulateVehicleData()

    End Sub

    Private Sub tpCond_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles tpCond.Paint
        If Not _grphPop Then
            ' The flag is set before SetUpGraphics, so the graphics are set up once, on the first
            ' paint; a failure there is not retried on a later paint.
            _grphPop = True
            SetUpGraphics()
        End If

    End Sub

    Private Sub tpVehDetsCont_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _
          tpVehDetsCont.Paint

        If Not _overallAssPop Then
            ' Same once-only rule for the visual checks on the first paint of this tab.
            _overallAssPop = True
            LoadVisualChecks()
        End If
    End Sub

    ''' <summary>
    ''' Writes the record, even when view-only, then captures the condition panel through
    ''' PanelPrint. The document is asked for only if the captured image file exists; each stage
    ''' reports its own error.
    ''' </summary>
    Private Sub PrintAppraisalForm()
        WriteAppraisalRecord()
        Dim nPnl As New PanelPrint(pnlCarCondition)

        Try
            ' Disposing the panel print object is guarded separately, so a failure here still lets
            ' the file check and print request run.
            nPnl.PrintPanel.Dispose()
        Catch ex As Exception
            DmsMsgbox("Error lifting vehicle defect image for print: " & ex.Message, MsgBoxStyle.Critical,
                      "Printing Error")
        End Try
        Try
            If File.Exists(nPnl.PnlFileName) Then
                Dim cls As New DmsObjects.Functions
                dms.PleaseWait("Printing PX Appraisal Form... ")
                ' Asks for the "PX_APPRAISAL" document keyed by field 32 for the user's branch.
                cls.GetDocument("PX_APPRAISAL", dms.data("Appraisal", 32), True, dmsuser.BranchNo, False, 5, 1, True)
                dms.PleaseWaitClear()
            End If
        Catch ex As Exception
            DmsMsgbox("Error calling print module: " & ex.Message, MsgBoxStyle.Critical, "Printing Error")
        End Try

        nPnl = Nothing

    End Sub

    Private Sub DmsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton3.Click

        ' Same print path as btnPrint_Click.
        PrintAppraisalForm()
    End Sub

End Class
