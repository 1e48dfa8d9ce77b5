' Edits a job card's bodyshop estimate. The constructor stores the caller's job card in the dms
' record "JobCard", and every list on the form (betterments, additional charges, estimate requests
' and parts) is read from and written back to parallel multivalue fields of that one record, which
' the Jobcard property hands back. Each add or delete handler changes the record first, then calls
' the matching populate routine to rebuild its table from scratch. populateEstimateRequests also
' rebuilds parts, refreshes bound controls, then recomputes the charge totals in field 165 and the
' labour total in field 175. The labour rate comes from a server call and can be overridden in the
' labour rate box.
Imports TalvoTia


Public Class frmBodyshopNew
    Inherits frmDmsBase

    ''' <summary>
    ''' Row number as shown in the estimate table, not the field position; hidden "Bodyshop
    ''' Estimate" lines shift the numbering, so btnDeleteEstimateRequest_Click converts it through
    ''' estimateLinePosition.
    ''' </summary>
    Private _rowNo As Integer = 0
    ''' <summary>
    ''' Parts table row last selected; the parts table shows every line of field 56 unfiltered, so
    ''' this equals the multivalue position deleted in btnDeletePart_Click.
    ''' </summary>
    Private _rowNoParts As Integer = 0
    ''' <summary>
    ''' Rate per hour multiplied into every labour figure; stays 0 until getLabourRate succeeds or
    ''' the rate box parses a number.
    ''' </summary>
    Private _LabourRate As Double
    ''' <summary>
    ''' Loop counter shared by several routines; a routine looping on it must not call another that
    ''' also loops on it from inside its loop, or the outer position is overwritten.
    ''' </summary>
    Private cnt As Integer = 0

    Public Sub New(ByVal Jobcard As PrideRel.DynamicArray)
        MyBase.New()
        InitializeComponent()

        ' The JobCard slot is created before assignment, since the populate routines run on Load
        ' read from it.
        dms.CreateRecordOnly("JobCard")
        dms.record("JobCard") = Jobcard
    End Sub

    Public ReadOnly Property Jobcard() As PrideRel.DynamicArray
        Get
            ' Returns the form's working record, including changes made on the form, so the caller
            ' can read it back after the form closes.
            Jobcard = dms.record("JobCard")
        End Get
    End Property

    Private Sub frmBodyshop_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The lookup list is per branch, so the branch number is appended to the lookup name.
        txtManagementCo.LookupItemName = "BODYSHOP.MANAGEMENT.CO." & dmsuser.BranchNo

        PopulateBetterments()

        populateAddlCharges()
        populateEstimateRequests()
        populateParts()

        getLabourRate()

        ' Printing needs field 47, which btnPrint_Click_1 passes as the document key; without it
        ' the button stays disabled.
        If dms.data("JobCard", 47, 0, 0) <> "" Then
            btnPrint.Enabled = True
        Else
            btnPrint.Enabled = False
        End If

    End Sub

    Private Sub TabPage2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub PopulateBetterments()

        Dim NumBetterments As Integer
        Dim i As Integer

        ' Betterment descriptions are in field 173 and their values at the same positions in field
        ' 174, so the count of 173 drives both columns.
        NumBetterments = dms.Dcount("JobCard", 173)

        With Me.tblBetterments
            .ClearTable()

            .Cols = 2
            .ColHeaderDesc(1) = "Betterment"
            .ColWidth(1) = 200
            .ColHeaderDesc(2) = "Value"
            .ColWidth(2) = 80
            .ColJustification(2) = System.Windows.Forms.HorizontalAlignment.Right

            .resizeTable()

            For i = 1 To NumBetterments

                .AddRow(New String() {dms.data("JobCard", 173, i, 0), dms.datamr2("JobCard", 174, i)}, False)

            Next

        End With

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        ' Both description and value are required so fields 173 and 174 stay the same length and
        ' rows stay paired.
        If dms.data("Betterment", 1, 0, 0) = "" Or dms.data("Betterment", 2, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("Must enter Description and Value", MsgBoxStyle.Exclamation, "Betterment")
            Return
        End If

        ' Appends after the last betterment; with 3 existing lines the new one goes to position 4
        ' in both fields.
        Dim loc As Integer = dms.Dcount("Jobcard", 173) + 1
        dms.data("Jobcard", 173, loc, 0) = dms.data("Betterment", 1, 0, 0)
        dms.data("Jobcard", 174, loc, 0) = dms.data("Betterment", 2, 0, 0)

        PopulateBetterments()

        ' Entry fields are cleared only after the table is rebuilt, ready for the next betterment.
        dms.data("Betterment", 1, 0, 0) = ""
        dms.data("Betterment", 2, 0, 0) = ""
    End Sub

    Private Sub DmsTextBox30_DmsUpdated() Handles DmsTextBox30.DmsUpdated

        Dim i As Integer
        For i = 1 To 4
            ' Each of the four totals in field 165 becomes a percentage amount in field 166 using
            ' the rate in Calc field 1; for example 250 at 20 gives 50. CLng rounds halves to the
            ' even value, so 12.5 becomes 12.
            dms.datanumeric("JobCard", 166, i) = CLng((dms.datanumeric("JobCard", 165, i) * dms.datanumeric("Calc", 1) / 100))
        Next
    End Sub

    Private Sub populateAddlCharges()

        Dim NumAddlCharges As Integer
        Dim i As Integer

        ' Descriptions are in field 191 and prices at matching positions in field 192.
        NumAddlCharges = dms.Dcount("JobCard", 191)

        With Me.tblAddlCharges
            .ClearTable()

            .Cols = 2
            .ColHeaderDesc(1) = "Description"
            .ColWidth(1) = 200
            .ColHeaderDesc(2) = "Price"
            .ColWidth(2) = 50
            .ColJustification(2) = System.Windows.Forms.HorizontalAlignment.Right

            .resizeTable()

            For i = 1 To NumAddlCharges
                .AddRow(New String() {dms.data("JobCard", 191, i, 0),
                                      dms.datamr2("JobCard", 192, i)},
                                      False)
            Next

        End With

    End Sub

    Private Sub btnAddAddlCharge_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddAddlCharge.Click
        ' Passing count plus one makes the dialog add a new charge at the end;
        ' tblAddlCharges_RowSelected passes an existing row to edit it instead.
        Dim addlCharge As Integer = dms.Dcount("JobCard", 191) + 1
        Dim frmAddlCharge As New frmBodyshopAddlCharge(dms.record("JobCard"), addlCharge)
        frmAddlCharge.ShowDialog()
        ' The dialog's copy of the job card replaces this form's record however the dialog was
        ' closed, so any change made there is kept.
        dms.record("JobCard") = frmAddlCharge.JobCard
        populateAddlCharges()
        ' Events are re-enabled and bound controls redrawn so they show values from the replaced
        ' record.
        dms.NoEvents = False
        dms.RefreshControls()
        Try
            frmAddlCharge.Dispose()
            frmAddlCharge = Nothing
        Catch
        End Try
    End Sub

    Private Sub tblAddlCharges_RowSelected(ByVal RowNo As Integer) Handles tblAddlCharges.RowSelected
        Dim frmAddlCharge As New frmBodyshopAddlCharge(dms.record("JobCard"), RowNo)
        frmAddlCharge.ShowDialog()
        dms.record("JobCard") = frmAddlCharge.JobCard
        populateAddlCharges()

        Try
            frmAddlCharge.Dispose()
            frmAddlCharge = Nothing
        Catch
        End Try
    End Sub

    Private Sub tblBetterments_RowSelected(ByVal RowNo As Integer) Handles tblBetterments.RowSelected
        ' Selecting a betterment row is the delete action; both parallel fields lose the same
        ' position so descriptions and values stay paired.
        If clsDmsData.DmsMsgbox("Are you sure you want to delete this line", MsgBoxStyle.Information Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
            dms.Delete("Jobcard", 173, RowNo)
            dms.Delete("Jobcard", 174, RowNo)

            PopulateBetterments()
        End If
    End Sub

    Private Sub populateEstimateRequests()

        Dim NumEstimateRequests As Integer
        Dim ComponentService As String
        Dim Components As String()

        ' Retries the server lookup while the rate is still 0, for example after a failed call.
        If _LabourRate = 0 Then getLabourRate()

        dms.PleaseWait("Calculating Costs")

        dms.CreateRecordOnly("EstimateRequests")

        ComponentService = dms.record("JobCard").stringval
        Components = ComponentService.Split(clsDmsData.AM)

        NumEstimateRequests = dms.Dcount("JobCard", 208)

        With Me.tblEstimateRequests
            .ClearTable()

            .Cols = 3
            .ColHeaderDesc(1) = "Description"
            .ColWidth(1) = 350
            .ColHeaderDesc(2) = "Est. Time"
            .ColWidth(2) = 70
            .ColHeaderDesc(3) = "Est. Labour"
            .ColWidth(3) = 70
            .resizeTable()

            ' Loops on the shared cnt; populateParts, which also loops on cnt, is called only
            ' after this loop ends.
            For cnt = 1 To NumEstimateRequests

                ' Lines captioned "Bodyshop Estimate" are hidden, so table rows stop matching
                ' positions in field 208; estimateLinePosition maps them back.
                If dms.data("JobCard", 208, cnt, 0) = "Bodyshop Estimate" Then
                    Continue For
                End If

                Dim line As String() = {"", "", ""}
                line(0) = dms.data("JobCard", 208, cnt, 0)
                line(1) = dms.data("JobCard", 213, cnt, 0)
                ' Labour shown is hours times the current rate, e.g. 4 hours at 45 gives 180.
                line(2) = dms.data("JobCard", 213, cnt, 0) * _LabourRate

                tblEstimateRequests.AddRow(line, False)
            Next
        End With
        ' Controls are refreshed before field 165 and then the labour total are recomputed, and
        ' the wait message is cleared last.
        populateParts()
        dms.NoEvents = False
        dms.RefreshControls()
        calculateCharges()
        calculateTotalLabour()
        dms.PleaseWaitClear()
    End Sub

    Private Sub populateParts()

        Dim NumParts As Integer
        Dim ComponentService As String
        Dim Components As String()

        ' Part number is in 56, description in 58, sale price in 59, and field 57 holds quantity,
        ' stocked flag and cost as subvalues 1, 2 and 3; the count of 56 sets the row count.
        NumParts = dms.Dcount("JobCard", 56)

        ComponentService = dms.record("JobCard").stringval
        Components = ComponentService.Split(clsDmsData.AM)

        With tblParts
            .ClearTable()

            .Cols = 6
            .ColHeaderDesc(1) = "Part No."
            .ColWidth(1) = 100
            .ColHeaderDesc(2) = "Description"
            .ColWidth(2) = 100
            .ColHeaderDesc(3) = "Cost"
            .ColWidth(3) = 70
            .ColHeaderDesc(4) = "Qty"
            .ColWidth(4) = 50
            .ColHeaderDesc(5) = "Sale Price"
            .ColWidth(5) = 50
            .ColHeaderDesc(6) = "Stocked"
            .ColWidth(6) = 50
            .resizeTable()

            For cnt = 1 To NumParts
                .AddRow(New String() {dms.data("JobCard", 56, cnt, 0),
                                      dms.data("JobCard", 58, cnt, 0),
                                      dms.datamr2("JobCard", 57, cnt, 3),
                                      dms.data("JobCard", 57, cnt, 1),
                                      dms.datamr2("JobCard", 59, cnt, 0),
                                      dms.data("JobCard", 57, cnt, 2)},
                                      False)
            Next
        End With
    End Sub

    Private Sub getLabourRate()
        Try
            dms.CreateRecordOnly("LabourRates")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
            ' The server program receives the branch number in a one-field record and returns the
            ' rates record, whose field 1 is the rate used here.
            dms.record("LabourRates") = dms.CallProg("WIN.WORKS.LABOUR.RATE.GET", dms.record("tmp"))

            _LabourRate = dms.datamr2("LabourRates", 1, 0, 0)
        Catch ex As Exception
            WriteDiagnostics("frmBodyshop_getLabourRate - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub calculateTotalLabour()
        ' Row count comes from field 8, which the add and delete handlers keep in step with field
        ' 213.
        Dim numRows As Integer = dms.Dcount("JobCard", 8)
        Dim rateList As New ArrayList
        For cnt = 1 To numRows
            ' Every line counts here, including lines hidden from the table as "Bodyshop
            ' Estimate".
            rateList.Add(dms.data("JobCard", 213, cnt, 0))
        Next
        Dim totalHours As Double = calculateTotal(rateList)
        Dim totalCost As Double = (totalHours * _LabourRate)
        ' Total hours times the rate, e.g. 2.5 and 1.5 hours at 40 gives 160, stored in field 175.
        dms.datamr2("JobCard", 175) = totalCost
    End Sub

    Private Sub calculateCharges()
        Dim numEstimateLines As Integer = dms.Dcount("JobCard", 8)

        Dim actualList As New ArrayList
        Dim chargedList As New ArrayList
        Dim allowedList As New ArrayList
        Dim refitList As New ArrayList

        ' Each estimate line holds four hour values in fields 209 to 212; each is summed over all
        ' lines into the matching value 1 to 4 of field 165, which DmsTextBox30_DmsUpdated turns
        ' into percentage amounts.
        For cnt = 1 To numEstimateLines
            actualList.Add(dms.datamr2("JobCard", 209, cnt))
            chargedList.Add(dms.datamr2("JobCard", 210, cnt))
            allowedList.Add(dms.datamr2("JobCard", 211, cnt))
            refitList.Add(dms.datamr2("JobCard", 212, cnt))
        Next

        dms.datamr2("JobCard", 165, 1) = calculateTotal(actualList)
        dms.datamr2("JobCard", 165, 2) = calculateTotal(chargedList)
        dms.datamr2("JobCard", 165, 3) = calculateTotal(allowedList)
        dms.datamr2("JobCard", 165, 4) = calculateTotal(refitList)
    End Sub

    Private Function calculateTotal(ByVal list As ArrayList) As Double
        Try
            Dim total As Double = 0
            ' Each element is converted to Double; if any one fails, the catch logs it and the
            ' whole total is 0 rather than a partial sum.
            For Each amount As Double In list
                total += amount
            Next
            Return total
        Catch ex As Exception
            WriteDiagnostics("frmBodyshop_calculateTotal - Error: " & ex.Message)
            Return 0
        End Try
    End Function

    Private Sub btnAddEstimateRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddEstimateRequest.Click

        Try

            dms.CreateRecordOnly("Request")

            Dim frmAddEstimateRequest As New frmAddEstimateRequest

            frmAddEstimateRequest.ShowDialog()
            If frmAddEstimateRequest.DialogResult = System.Windows.Forms.DialogResult.OK Then

                dms.record("Request").stringval = frmAddEstimateRequest.record

                ' The new line takes the same next position in fields 8 and 208 to 214 so all
                ' parallel fields stay aligned.
                Dim nextline As Integer = dms.Dcount("JobCard", 8) + 1

                dms.data("JobCard", 8, nextline) = dms.data("Request", 1, 0, 0)
                ' Total hours is the sum of the four hour values the dialog returns in field 2,
                ' e.g. 1.5, 2, 0.5 and 0 give 4.
                Dim totalHours As Double = Convert.ToDouble(dms.datamr2("Request", 2, 1, 0)) + Convert.ToDouble(dms.datamr2("Request", 2, 2, 0)) + Convert.ToDouble(dms.datamr2("Request", 2, 3, 0)) + Convert.ToDouble(dms.datamr2("Request", 2, 4, 0))

                dms.data("JobCard", 208, nextline) = dms.data("Request", 1, 0, 0)

                dms.data("JobCard", 209, nextline) = dms.data("Request", 2, 1, 0)
                dms.data("JobCard", 210, nextline) = dms.data("Request", 2, 2, 0)
                dms.data("JobCard", 211, nextline) = dms.data("Request", 2, 3, 0)
                dms.data("JobCard", 212, nextline) = dms.data("Request", 2, 4, 0)
                dms.data("JobCard", 213, nextline) = totalHours
                ' Line cost uses the rate in force now; nothing shown here recomputes field 214
                ' when the rate changes.
                dms.datamr2("JobCard", 214, nextline) = (totalHours * _LabourRate)

                ' Rebuilding also recalculates the totals in fields 165 and 175.
                populateEstimateRequests()

            End If

            dms.NoEvents = False
            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics("frmBodyshop_btnAddEstimateRequest_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Both click and select record the table row and enable delete.
    ''' </summary>
    Private Sub tblEstimateRequests_RowClick(ByVal RowNo As Integer) Handles tblEstimateRequests.RowClick
        Me.btnDeleteEstimateRequest.Enabled = True
        Me._rowNo = RowNo
    End Sub

    Private Sub tblEstimateRequests_RowDeselected(ByVal rowno As Integer) Handles tblEstimateRequests.RowDeselected
        Me.btnDeleteEstimateRequest.Enabled = False
    End Sub

    Private Sub tblEstimateRequests_RowSelected(ByVal RowNo As Integer) Handles tblEstimateRequests.RowSelected
        Me.btnDeleteEstimateRequest.Enabled = True
        Me._rowNo = RowNo
    End Sub

    Private Sub btnDeleteEstimateRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteEstimateRequest.Click
        If clsDmsData.DmsMsgbox("Are you sure you want to delete this line", MsgBoxStyle.Information Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then

            ' The table row is mapped to the field position first, because deleting by table row
            ' would remove the wrong line when hidden lines come before it.
            Dim pos As Integer = estimateLinePosition(_rowNo)
            ' The same position is removed from every parallel estimate field so later lines keep
            ' their pairing.
            dms.Delete("JobCard", 8, pos)

            'Caption
            dms.Delete("JobCard", 208, pos)

            dms.Delete("JobCard", 209, pos)
            dms.Delete("JobCard", 210, pos)
            dms.Delete("JobCard", 211, pos)
            dms.Delete("JobCard", 212, pos)
            dms.Delete("JobCard", 213, pos)
            dms.Delete("JobCard", 214, pos)

            populateEstimateRequests()

        End If
    End Sub

    ''' <summary>
    ''' Counts visible lines in field 208 until reaching the table row; with 208 holding "Bodyshop
    ''' Estimate", "Panel", "Paint", table row 2 returns position 3. If the row is never reached,
    ''' the table row itself is returned.
    ''' </summary>
    Private Function estimateLinePosition(ByVal tableRow As Integer) As Integer
        Dim shown As Integer = 0
        Dim pos As Integer
        For pos = 1 To dms.Dcount("JobCard", 208)
            If dms.data("JobCard", 208, pos, 0) <> "Bodyshop Estimate" Then
                shown += 1
                If shown = tableRow Then Return pos
            End If
        Next
        Return tableRow
    End Function

    Private Sub tbLabourRate_DmsUpdated() Handles tbLabourRate.DmsUpdated
        Dim rate As Double
        ' A value that doesn't parse leaves the previous rate, but the list and totals are rebuilt
        ' either way.
        If Double.TryParse(tbLabourRate.Text, rate) Then _LabourRate = rate
        populateEstimateRequests()
    End Sub

    Private Sub btnAddPart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPart.Click
        Try
            Dim frmAddPart As New frmAddPartEstimate
            frmAddPart.ShowDialog()
            If frmAddPart.DialogResult = System.Windows.Forms.DialogResult.OK Then
                dms.CreateRecordOnly("PartDetails")
                dms.record("PartDetails") = frmAddPart.record


                ' Cost is field 31, stored below as the sale price, times field 36, stored as the
                ' quantity; 12.50 times 4 gives 50.
                Dim cost As Double = dms.data("PartDetails", 31, 0, 0) * dms.data("PartDetails", 36, 0, 0)

                Dim nextline As Integer = dms.Dcount("Jobcard", 56) + 1
                dms.data("Jobcard", 56, nextline) = dms.data("PartDetails", 2, 0, 0)
                dms.data("Jobcard", 58, nextline) = dms.data("PartDetails", 3, 0, 0)
                dms.data("Jobcard", 57, nextline, 1) = dms.data("PartDetails", 36, 0, 0)
                dms.data("Jobcard", 57, nextline, 2) = dms.data("PartDetails", 10, 0, 0)
                dms.data("Jobcard", 59, nextline) = dms.data("PartDetails", 31, 0, 0)
                dms.data("Jobcard", 57, nextline, 3) = cost

            End If
            ' Parts are rebuilt even when the dialog was cancelled, and again in the catch so the
            ' table still matches the record after an error.
            populateParts()
            dms.NoEvents = False
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmBodyshop_btnAddPart_Click - Error: " & ex.Message)
            populateParts()
        End Try

    End Sub

    Private Sub tblParts_RowSelected(ByVal RowNo As Integer) Handles tblParts.RowSelected
        btnDeletePart.Enabled = True
        Me._rowNoParts = RowNo
    End Sub

    Private Sub tblParts_RowDeselected(ByVal rowno As Integer) Handles tblParts.RowDeselected
        btnDeletePart.Enabled = False
    End Sub

    Private Sub btnDeletePart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeletePart.Click
        If clsDmsData.DmsMsgbox("Are you sure you want to delete this line", MsgBoxStyle.Information Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
            ' Parts are not filtered, so the table row is the field position; all four parallel
            ' fields lose that position, and field 57 loses its subvalues together.
            dms.Delete("JobCard", 56, _rowNoParts)
            dms.Delete("JobCard", 58, _rowNoParts)
            dms.Delete("JobCard", 57, _rowNoParts)
            dms.Delete("JobCard", 59, _rowNoParts)

            populateParts()
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Both this handler and btnPrint_Click_1 handle btnPrint.Click, so one click runs both.
        dms.CallProg("WIN.WORKS.PRINT.ESTIMATE", dms.record("JobCard"))
    End Sub

    Private _totalEstimatedTime As Double = 0


    Private Sub btnPrint_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim function1 As New DmsObjects.Functions
        dms.CreateRecordOnly("tmp")
        ' The document key is the job card's field 47, the same field that enables the print
        ' button on load.
        dms.data("tmp", 1, 0, 0) = dms.data("JobCard", 47, 0, 0)
        function1.GetDocument("BODYSHOPESTIMATE", dms.data("tmp", 1, 0, 0), True, dmsuser.BranchNo, False, 5, 1, True)
    End Sub

End Class
