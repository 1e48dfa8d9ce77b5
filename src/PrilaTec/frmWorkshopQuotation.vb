' Drives a workshop quotation screen that either lists existing quotations or edits one, talking
' to the back end through named records on the shared dms object. Every server call builds a
' command record, sends it with CallProg or PopulateCallAsync, and writes the reply back into a
' record of the same or another name. The "Jobcard" record holds the quotation being edited,
' "CustomerDetails" holds the customer lookup and "Parts" holds the quoted parts. Requests, parts
' and quote totals live in form fields and are recomputed from those records whenever requests
' change, parts are reloaded or the part screen returns.
Imports DevExpress.XtraEditors
Imports DorleVo

Public Class frmWorkshopQuotation
  Inherits TalvoTia.frmDmsBase

  ''' <summary>
  ''' Must be set before the form loads, because the Load handler reads it to choose between the
  ''' list view and a new quotation.
  ''' </summary>
  Private _IsNewQuotation As Boolean = False
  Private _QuoteId As String
  ''' <summary>
  ''' A new quotation reads CustomerId, CustomerMainId and CustomerName from this object, so it must
  ''' be filled in before the form is shown.
  ''' </summary>
  Public Customer As New JalriTo.Customer
  ''' <summary>
  ''' Customer and vehicle ids for the quote on screen; set before each SetCustomer call and sent to
  ''' the customer lookup.
  ''' </summary>
  Private _customerId As String
  Private _vehicleId As String
  ''' <summary>
  ''' Rate for the labour request currently being summed; each labour request overwrites it, so it
  ''' never carries a value from one request to the next.
  ''' </summary>
  Private _labourRate As Decimal
  Private _isVatExempt As Boolean

  Private _netRequests As Decimal
  Private _vatRequests As Decimal
  Private _totRequests As Decimal

  Private _netParts As Decimal
  Private _vatParts As Decimal
  Private _totParts As Decimal

  Private _netQuote As Decimal
  Private _vatQuote As Decimal
  Private _totQuote As Decimal

  ''' <summary>
  ''' Set when the part quotation screen is opened, so the next Activated event reloads parts and
  ''' totals once and then clears it.
  ''' </summary>
  Private _partQuoteScreenOpened As Boolean

  Public Property IsNewQuotation() As Boolean
    Get
      Return _IsNewQuotation
    End Get
    Set(ByVal value As Boolean)
      _IsNewQuotation = value
    End Set
  End Property
  Public Property QuoteId() As String
    Get
      Return _QuoteId
    End Get
    Set(ByVal value As String)
      _QuoteId = value
    End Set
  End Property

  Public Sub New()
    MyBase.New()
    InitializeComponent()
    ' Runs after InitializeComponent because it changes buttons on the job list control, which
    ' must already exist.
    SetJobListLayout()
  End Sub

  Private Sub FrmWorkshopQuotation_Load(sender As Object, e As EventArgs) Handles Me.Load
    Try
      If IsNewQuotation = False Then
        'We are not creating a new quotation...
        NewQuotePanel.Visible = False
        PopulateQuotations()
      Else
        ' A new quotation with no customer id closes the form straight away, before any record is
        ' created.
        If Me.Customer.CustomerId = "" Then
          Me.Close()
          Exit Sub
        End If
        'We are creating a new quotation...
        CreateQuotation()
        NewQuotePanel.Visible = True
      End If
    Catch ex As Exception
      WriteDiagnostics($"FrmWorkshopQuotation.vb_Load - Error: {ex.Message}", Nothing)
    End Try
  End Sub

  Private Sub SetJobListLayout()
    ' The job list is put into quotation mode with the add, non-labour, rebook and supersede
    ' buttons hidden.
    Me.DmsJobList.IsQuotation = True
    Me.DmsJobList.btnAddJob.Visible = False
    Me.DmsJobList.btnAddNonLabour.Visible = False
    Me.DmsJobList.btnRebook.Visible = False
    Me.DmsJobList.btnSupercede.Visible = False
  End Sub

  Private Sub PopulateQuotations()
    ' Sends the LIST command; the grid fills asynchronously, so rows may appear after this method
    ' returns.
    dms.CreateRecordOnly("quotationList")
    dms.set_data("quotationList", 1, 0, 0, "LIST")
    RptQuotations.PopulateCallAsync("WIN.OPEN.WS.QUOTATIONS", dms.record("quotationList"), False)
  End Sub

  Private Sub CreateQuotation()
    dms.CreateRecordOnly("Jobcard")
    ' Starts a fresh Jobcard with default times, the user's branch and staff numbers and the
    ' customer name, then looks up the customer.
    dms.set_dataTime("Jobcard", 17, 0, 0, "09:00")
    dms.set_dataTime("Jobcard", 19, 0, 0, "17:00")
    dms.set_data("Jobcard", 4, 0, 0, dmsuser.BranchNo)
    dms.set_data("Jobcard", 37, 0, 0, dmsuser.StaffNo)
    dms.set_data("Jobcard", 1, 4, 0, Customer.CustomerName)
    ' The main id goes into the customer field and the Customer's own id into the vehicle field;
    ' ViewCustomer later passes _vehicleId back as a CustomerId.
    _customerId = Customer.CustomerMainId
    _vehicleId = Customer.CustomerId
    SetCustomer()
  End Sub

  Private Sub LoadQuotation()
    dms.CreateRecordOnly("load")
    dms.set_data("load", 1, 0, 0, "OPEN")
    dms.set_data("load", 2, 0, 0, QuoteId)
    dms.CreateRecordOnly("Jobcard")
    ' The OPEN reply replaces the whole Jobcard record, so anything edited before this call is
    ' lost.
    dms.set_record("Jobcard", dms.CallProg("WIN.OPEN.WS.QUOTATIONS", dms.record("load")))
  End Sub

  Private Sub SaveQuotation()
    dms.CreateRecordOnly("save")
    dms.set_data("save", 1, 0, 0, "SAVE")
    dms.set_data("save", 2, 0, 0, QuoteId)
    ' The request is the SAVE command and quote id followed by the full Jobcard, joined by an
    ' attribute mark.
    dms.record("save").StringVal &= clsDmsData.AM & dms.record("Jobcard").StringVal
    ' The reply overwrites the "save" record; callers check its field 1 for "OK" and read the
    ' saved quote number from field 2.
    dms.set_record("save", dms.CallProg("WIN.OPEN.WS.QUOTATIONS", dms.record("save")))
  End Sub

  Private Sub DeleteQuotation(quoteId As String)
    dms.CreateRecordOnly("delete")
    dms.set_data("delete", 1, 0, 0, "DEL")
    dms.set_data("delete", 2, 0, 0, quoteId)
    ' Uses the id passed in rather than QuoteId, and the reply is not read.
    dms.CallProg("WIN.OPEN.WS.QUOTATIONS", dms.record("delete"))
  End Sub

  Private Sub GetPartsRecord()
    dms.CreateRecordOnly("Parts")
    dms.set_data("Parts", 1, 0, 0, "PART")
    dms.set_data("Parts", 2, 0, 0, QuoteId)
    ' The PART reply becomes the "Parts" record that both the parts grid and the parts totals
    ' read.
    dms.set_record("Parts", dms.CallProg("WIN.OPEN.WS.QUOTATIONS", dms.record("Parts")))
  End Sub

  Private Sub ConvertQuotationToJob(jobNumber As String)
    dms.CreateRecordOnly("create")
    dms.set_data("create", 1, 0, 0, "CREATE")
    dms.set_data("create", 2, 0, 0, QuoteId)
    dms.set_data("create", 3, 0, 0, jobNumber)
    ' The reply stays in the "create" record; BtnConvert_Click reads "OK" from field 1 and the
    ' pick-list reference from field 2.
    dms.set_record("create", dms.CallProg("WIN.OPEN.WS.QUOTATIONS", dms.record("create")))
  End Sub

  Private Sub SetCustomer()
    Try
      dms.CreateRecordOnly("CustomerDetails")
      dms.set_data("CustomerDetails", 1, 0, 0, _customerId)
      dms.set_data("CustomerDetails", 2, 0, 0, _vehicleId)
      dms.set_data("CustomerDetails", 3, 0, 0, dmsuser.BranchNo)
      dms.set_data("CustomerDetails", 4, 0, 0, dmsuser.StaffNo)
      ' Flag 1 for a new quotation; PopulateJobData then takes the quote id from field 45 of the
      ' reply.
      dms.set_data("CustomerDetails", 5, 0, 0, IIf(IsNewQuotation, "1", "0"))
      dms.set_record("CustomerDetails", dms.CallProg("WIN.WORKS.QUOTATION.CUSTOMER.GET", dms.record("CustomerDetails")))

      Me.Text = $"Workshop Quotation for {dms.get_data("CustomerDetails", 14, 0, 0)}"
      ' Order matters: PopulateJobData copies the reply into the Jobcard, and the history report
      ' then reads Jobcard fields 1 and 2.
      PopulateJobData()
      PopulateServiceHistoryReport()
      SetGdpr()
    Catch ex As Exception
      WriteDiagnostics($"frmCreateAppointment.vb_SetCustomerId - Error: {ex.Message}", Nothing)
    End Try
  End Sub

  Private Sub ReloadCustomer()
    Try
      ' Same lookup as SetCustomer but always with flag 0, and only CustomerDetails is refreshed:
      ' the Jobcard, title, history and VAT exempt flag stay as they were.
      dms.CreateRecordOnly("CustomerDetails")
      dms.set_data("CustomerDetails", 1, 0, 0, _customerId)
      dms.set_data("CustomerDetails", 2, 0, 0, _vehicleId)
      dms.set_data("CustomerDetails", 3, 0, 0, dmsuser.BranchNo)
      dms.set_data("CustomerDetails", 4, 0, 0, dmsuser.StaffNo)
      dms.set_data("CustomerDetails", 5, 0, 0, "0")
      dms.set_record("CustomerDetails", dms.CallProg("WIN.WORKS.QUOTATION.CUSTOMER.GET", dms.record("CustomerDetails")))
    Catch ex As Exception
      WriteDiagnostics($"frmCreateAppointment.vb_SetCustomerId - Error: {ex.Message}", Nothing)
    End Try
  End Sub

  Private Sub SetGdpr()
    Using gdpr As New JalriTo.frmGdpr(_customerId, False)
      ' The dialog is built every time but shown only for a non-empty id other than "VL" when
      ' ShouldIShow is true; Using disposes it either way.
      If _customerId <> "VL" And _customerId <> "" Then
        If gdpr.ShouldIShow Then
          gdpr.ShowDialog()
        End If
      End If
    End Using
  End Sub

  Private Sub PopulateServiceHistoryReport()
    dms.CreateRecordOnly("history")
    dms.set_data("history", 1, 0, 0, dms.get_data("Jobcard", 1, 0, 0))
    dms.set_data("history", 2, 0, 0, dms.get_data("Jobcard", 2, 0, 0))
    tblServHist.PopulateCallAsync("WIN.GET.CUSTOMER.HISTORY", dms.record("history"), False)
  End Sub

  Private Sub PopulateJobData()
    Try
      ' Customer ID
      dms.set_data("Jobcard", 1, 1, 0, _customerId)
      ' Vehicle ID
      dms.set_data("Jobcard", 1, 3, 0, _vehicleId)
      dms.set_data("Jobcard", 2, 0, 0, dms.get_data("CustomerDetails", 6, 3, 0))     ' Reg
      dms.set_data("Jobcard", 42, 0, 0, dms.get_data("CustomerDetails", 6, 18, 0))    ' Vehicle
      dms.set_data("Jobcard", 48, 0, 0, dms.get_data("CustomerDetails", 24, 0, 0))
      dms.set_data("Jobcard", 49, 0, 0, dms.get_data("CustomerDetails", 25, 0, 0))
      dms.set_data("Jobcard", 73, 0, 0, dms.get_data("CustomerDetails", 26, 0, 0))
      ' FLEET NUMBER (VEHICLE NO)
      dms.set_data("JobCard", 137, 0, 0, dms.get_data("CustomerDetails", 137, 0, 0))    ' Fleet number / Vehicle No
      dms.set_data("JobCard", 133, 0, 0, dms.get_data("CustomerDetails", 6, 17, 0))
      ' Model
      dms.set_data("JobCard", 46, 0, 0, dms.get_data("CustomerDetails", 6, 1, 0) & " " & dms.get_data("CustomerDetails", 6, 2, 0))
      ' Vehicle description
      dms.set_data("Temp", 2, 0, 0,
                   dms.get_data("CustomerDetails", 6, 1, 0) & "   " &
                   dms.get_data("CustomerDetails", 6, 2, 0) & " " &
                   dms.get_data("CustomerDetails", 6, 4, 0) & " " &
                   dms.get_data("CustomerDetails", 6, 5, 0) & " " &
                   dms.get_data("CustomerDetails", 6, 6, 0) & " " &
                   dms.get_data("CustomerDetails", 6, 7, 0) & " " &
                   dms.get_data("CustomerDetails", 6, 8, 0) & " " &
                   dms.get_data("CustomerDetails", 6, 9, 0))

      ' Set Telephone / Extension number
      dms.set_data("Jobcard", 28, 1, 0, dms.get_data("CustomerDetails", 21, 1, 0))  ' Telephone
      dms.set_data("Jobcard", 28, 2, 0, dms.get_data("CustomerDetails", 21, 2, 0))  ' Extension

      ' Set Mobile
      dms.set_data("Jobcard", 29, 1, 0, dms.get_data("CustomerDetails", 22, 1, 0))
      dms.set_data("Jobcard", 29, 2, 0, dms.get_data("CustomerDetails", 22, 2, 0))
      ' Over write with contact customer.
      If dms.get_data("CustomerDetails", 41, 0, 0) <> "" Then
        dms.set_data("Jobcard", 29, 2, 0, dms.get_data("CustomerDetails", 41, 0, 0))  ' Mobile
      End If
      ' Over write with contact fleet.
      If dms.get_data("CustomerDetails", 42, 0, 0) <> "" Then
        dms.set_data("Jobcard", 29, 2, 0, dms.get_data("CustomerDetails", 42, 0, 0))  ' Mobile
      End If

      ' Only new quotations take their quote id from the lookup; a loaded quote keeps the id
      ' chosen in the list.
      If IsNewQuotation Then
        dms.set_data("Jobcard", 1, 2, 0, dms.get_data("CustomerDetails", 45, 0, 0))
        QuoteId = dms.get_data("CustomerDetails", 45, 0, 0)
      End If

      ' The exempt flag follows the customer details last loaded.
      _isVatExempt = (dms.get_data("CustomerDetails", 44, 0, 0) = "1")
    Catch ex As Exception
      WriteDiagnostics($"frmCreateAppointment.vb_PopulateCustomer - Error: {ex.Message}", Nothing)
    End Try
  End Sub

  ''' <summary>
  ''' Fetches parts from the server, then rebuilds a one-table DataSet for the parts grid each time,
  ''' so the rows always match the current "Parts" record.
  ''' </summary>
  Private Sub PopulatePartsList()
    GetPartsRecord()
    Dim dataSet = New DataSet()
    Dim table = dataSet.Tables.Add("Data")
    With table
      .Columns.Add("Part #", GetType(String))
      .Columns.Add("Description", GetType(String))
      .Columns.Add("Qty", GetType(String))
      .Columns.Add("Sales Price", GetType(Decimal))
      .Columns.Add("Vat Price", GetType(Decimal))
      .BeginLoadData()
      Dim dataRow As DataRow
      Dim salesPrice As Decimal
      Dim vatPrice As Decimal
      ' The loop runs once per value in Parts field 1; when the count is zero the grid is bound to
      ' an empty table.
      For i As Integer = 1 To dms.get_Dcount("Parts", 1, 0)
        dataRow = table.NewRow
        salesPrice = dms.get_datamr2("Parts", 5, i, 0)
        If Not String.IsNullOrEmpty(dms.get_data("Parts", 7, i, 0)) Then
          If salesPrice > 0 Then
            ' VAT in the grid is worked out on the unit price, not on the line total; e.g. a price
            ' of 10.00 at rate 20 shows 2.00 whatever the quantity.
            vatPrice = salesPrice * dms.get_datanumeric("Parts", 7, i, 0) / 100
          Else
            vatPrice = 0
          End If
        Else
          vatPrice = 0
        End If
        If IsNothing(salesPrice) Then salesPrice = 0
        If IsNothing(vatPrice) Then vatPrice = 0
        dataRow.Item("Part #") = dms.get_DataObject("Parts", 1, i, 0)
        dataRow.Item("Description") = dms.get_data("Parts", 2, i, 0)
        dataRow.Item("Qty") = Val(dms.get_data("Parts", 3, i, 0))
        dataRow.Item("Sales Price") = salesPrice
        ' Rounding is half away from zero, so 2.345 shows as 2.35.
        dataRow.Item("Vat Price") = Decimal.Round(vatPrice, 2, MidpointRounding.AwayFromZero)
        table.Rows.Add(dataRow)
      Next
      table.AcceptChanges()
      table.EndLoadData()
    End With

    With RptPartsList
      .DataSource = dataSet.Tables("Data").DefaultView
      .DataMember = "Data"
      .AutoWidthColumn()
    End With
  End Sub

  Private Sub RptQuotations_RowSelected(rowNo As Integer) Handles RptQuotations.RowSelected
    ' Column 0 of the selected row is the quote id used by the OPEN call.
    QuoteId = RptQuotations.Item(rowNo, 0)
    LoadQuotation()
    ' The ids come from the loaded Jobcard so SetCustomer looks up this quote's customer;
    ' IsNewQuotation is false here, so QuoteId is not replaced.
    _customerId = dms.get_data("Jobcard", 1, 1, 0)
    _vehicleId = dms.get_data("Jobcard", 1, 3, 0)
    SetCustomer()
    ' Overrides the title SetCustomer set, using the name stored in the quote.
    Me.Text = $"Workshop Quotation for {dms.get_data("Jobcard", 1, 4, 0)}"
    PopulatePartsList()
    CalculateRequestsTotals()
    ' Parts totals are computed after requests, so the grand total is only complete after this
    ' call.
    CalculatePartsTotals()
    dms.RefreshControls()
    NewQuotePanel.Visible = True
  End Sub

  Private Sub BtnConvert_Click(sender As Object, e As EventArgs) Handles btnConvert.Click
    ' Saving first means the server converts the latest edits; if the user then cancels the
    ' appointment the quote stays saved.
    SaveQuotation()
    CreateJobRecord()
    Dim jobNo As String
    ' The appointment dialog receives a copy of the Jobcard whose field 1 holds the vehicle id,
    ' and hands back the job number it created.
    Using frmCreateAppointment As New frmCreateAppointment(dms.record("job"), _vehicleId, True)
      frmCreateAppointment.ShowDialog()
      jobNo = frmCreateAppointment.JobNo
    End Using
    ' No job number means the appointment was cancelled, so nothing is converted.
    If String.IsNullOrEmpty(jobNo) Then Exit Sub
    ConvertQuotationToJob(jobNo)
    If dms.get_data("create", 1, 0, 0) = "OK" Then
      XtraMessageBox.Show($"The quote has been converted to job #{jobNo}" & vbNewLine & $"The pick-list items reference is {dms.get_data("create", 2, 0, 0)}", "Spot on!", MessageBoxButtons.OK)
      NewQuotePanel.Visible = False
      Me.Text = $"Workshop Quotations"
      PopulateQuotations()
    Else
      XtraMessageBox.Show("There was a problem converting the quotation." & vbNewLine &
                          $"Please contact Navigator's helpdesk referencing quote #{QuoteId}",
                          "Oh no!", MessageBoxButtons.OK)
    End If
  End Sub

  Private Sub CreateJobRecord()
    If dms.RecordExists("job") Then
      ' An existing "job" record is emptied and reused, otherwise a new one is created, so no data
      ' from an earlier conversion is left in it.
      dms.record("job").StringVal = String.Empty
    Else
      dms.createRecordOnly("job")
    End If
    dms.set_record("job", dms.record("Jobcard"))
    dms.set_data("job", 1, 0, 0, _vehicleId)
  End Sub

  Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
    Me.Close()
  End Sub

  Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
    SaveQuotation()
    ' Only an "OK" reply returns to the list; on failure the edit panel stays open so nothing on
    ' screen is lost.
    If dms.get_data("save", 1, 0, 0) = "OK" Then
      XtraMessageBox.Show($"The quotation was saved! (#{dms.get_data("save", 2, 0, 0)})",
                          "Spot on!", MessageBoxButtons.OK)
      NewQuotePanel.Visible = False
      Me.Text = $"Workshop Quotations"
      PopulateQuotations()
    Else
      XtraMessageBox.Show("There was a problem saving the quotation!" & vbNewLine &
                          $"Please contact Navigator's helpdesk referencing quote #{QuoteId}",
                          "Oh no!", MessageBoxButtons.OK)
    End If

  End Sub

  Private Sub BtnDeleteQuotation_Click(sender As Object, e As EventArgs) Handles BtnDeleteQuotation.Click
    If XtraMessageBox.Show($"Are you sure you want to delete the quote?", "Wait a minute!", MessageBoxButtons.YesNo) = DialogResult.Yes Then
      ' Deletes the highlighted row's quote; the button is then disabled until another row is
      ' clicked.
      DeleteQuotation(RptQuotations.Item(RptQuotations.SelectedRowIndex, 0))
      PopulateQuotations()
      BtnDeleteQuotation.Enabled = False
    End If
  End Sub

  Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
    ' Saved first so the printed document reflects what is on screen.
    SaveQuotation()
    PrintQuotation()
  End Sub

  Private Sub BtnEmail_Click(sender As Object, e As EventArgs) Handles BtnEmail.Click
    SaveQuotation()
    ' Loops until the customer has an email in field 26 value 3; each Yes opens the profile and
    ' reloads the lookup, and No leaves without sending.
    While String.IsNullOrEmpty(dms.get_data("CustomerDetails", 26, 3, 0))
      If XtraMessageBox.Show($"{dms.get_data("CustomerDetails", 14, 0, 0)} does not have an email... you want to update the profile?", "Wait a minute!", MessageBoxButtons.YesNo) = DialogResult.Yes Then
        ViewCustomer()
        ReloadCustomer()
      Else
        Exit Sub
      End If
    End While
    EmailQuotation()
  End Sub

  Private Sub ViewCustomer()
    Try
      ' This local Customer hides the form's public Customer field inside this method.
      Dim Customer = New JalriTo.Customer With {
        .CustomerId = _vehicleId
          }
      Customer.DisplayCustomer(True)
    Catch ex As Exception
      WriteDiagnostics($"frmWorkshopQuotation.vb_ViewCustomer - Error: {ex.Message}", Nothing)
    End Try
  End Sub

  Private Sub EmailQuotation()
    Dim functions = New DmsObjects.Functions()
    ' Sends the WORKSHOP_QUOTATION document for the current QuoteId to the email in the customer
    ' lookup, addressed by the name in field 14.
    functions.EmailDocument(
      "WORKSHOP_QUOTATION",
      QuoteId,
      dmsuser.BranchNo,
      dms.get_data("CustomerDetails", 26, 3, 0),
      "Your workshop quotation",
      $"Hi {dms.get_data("CustomerDetails", 14, 0, 0)} please find attached your workshop quotation",
      False,
      "")
  End Sub

  Private Sub PrintQuotation()
    Dim functions = New DmsObjects.Functions()
    functions.GetDocument("WORKSHOP_QUOTATION", QuoteId, True, dmsuser.BranchNo, False, 5, 1, True)
  End Sub

  Private Sub DmsJobList_RequestAdded() Handles DmsJobList.RequestAdded
    CalculateRequestsTotals()
  End Sub

  Private Sub DmsJobList_RequestUpdated() Handles DmsJobList.RequestUpdated
    CalculateRequestsTotals()
  End Sub

  Private Sub ResetRequestsTotals()
    ' The three reset methods zero one group of totals each before a recalculation adds to it.
    _netRequests = 0
    _vatRequests = 0
    _totRequests = 0
  End Sub

  Private Sub ResetPartsTotals()
    _netParts = 0
    _vatParts = 0
    _totParts = 0
  End Sub

  Private Sub ResetJobTotals()
    _netQuote = 0
    _vatQuote = 0
    _totQuote = 0
  End Sub

  Private Sub CalculateRequestsTotals()
    ResetRequestsTotals()
    Dim requestCost As Decimal              ' Variable to hold original request cost
    Dim requestHours As Decimal             ' Variable to hold original hours, including discount
    Dim requestNet As Decimal
    Dim requestVat As Decimal
    Dim labourResult As Decimal
    Dim vatCode As Decimal
    ' Jobs are counted from Jobcard field 5; a job whose field 55 compares equal to zero is
    ' skipped along with all its requests.
    Dim jobCount As Integer = dms.get_Dcount("Jobcard", 5, 0)       'JobNo
    Dim requestCount As Integer
    For jobIndex As Integer = 1 To jobCount
      ' Fault code
      If dms.get_data("Jobcard", 55, jobIndex, 0) <> 0.0 Then
        requestCount = dms.get_Dcount("Jobcard", 7, jobIndex)    'DescFaultCode
        For requestIndex As Integer = 1 To requestCount
          requestCost = dms.get_datamr2("JobCard", 9, jobIndex, requestIndex)  ' Cost

          ' The VAT code comes from a JOB.TEXT record keyed by the request's text; an empty or
          ' zero code falls back to code 1.
          dms.createrecord("JobVatCode", "JOB.TEXT", dms.get_data("JobCard", 7, jobIndex, requestIndex)) ' Text for vat code
          If dms.get_data("JobVatCode", 6, 0, 0) = "" Then
            dms.set_data("JobVatCode", 6, 0, 0, 1)
          End If
          vatCode = dms.get_data("JobVatCode", 6, 0, 0)
          If vatCode = 0 Then
            vatCode = 1
          End If

          ' Each request counts once, taking the first non-empty of fields 10, 11 and 12 in that
          ' order, and falls through to labour only when all three are empty.
          If Not dms.get_data("JobCard", 10, jobIndex, requestIndex) = String.Empty Then               'Labour hours sold
            requestHours = CDec(dms.get_datamr2("JobCard", 10, jobIndex, requestIndex))               ' Labour hours
            requestVat = (requestHours * dms.get_VatRate(vatCode)) / 100
            ' The field 10 amount is added to net as it stands, without the labour rate.
            _netRequests += requestHours
            ' Exempt customers still get the net amount; only their VAT is left out.
            If Not _isVatExempt Then
              _vatRequests += requestVat
            End If
          ElseIf Not dms.get_data("JobCard", 11, jobIndex, requestIndex) = String.Empty Then           'Materials
            requestNet = dms.get_datamr2("JobCard", 11, jobIndex, requestIndex)                    ' Cost == Net cost
            requestVat = (requestNet * dms.get_VatRate(vatCode)) / 100
            _netRequests += requestNet
            If Not _isVatExempt Then
              _vatRequests += requestVat
            End If
          ElseIf Not dms.get_data("JobCard", 12, jobIndex, requestIndex) = String.Empty Then           'Other costs
            requestNet = dms.get_datamr2("JobCard", 12, jobIndex, requestIndex)                    ' Cost == Net cost
            requestVat = (requestNet * dms.get_VatRate(vatCode)) / 100
            _netRequests += requestNet
            If Not _isVatExempt Then
              _vatRequests += requestVat
            End If
          Else                                                                                      ' Labour
            ' Labour rate priority: a per-request override in field 193, else the customer's rate
            ' in field 43, and GetMakeLabourRate may then replace either.
            If Not dms.get_data("JobCard", 193, jobIndex, requestIndex) = String.Empty Then
              'Labour rate override
              _labourRate = dms.get_datamr2("JobCard", 193, jobIndex, requestIndex)
            Else
              'Standard labour rate
              _labourRate = dms.get_datamr2("CustomerDetails", 43, 0, 0)
            End If
            dms.createrecord("UseMakeRates","PARAMETERS","PRIORITISE.MAKE.LABOUR.RATE")
            If dms.get_data("UseMakeRates", 1, 0, 0) = "1" Then
              GetMakeLabourRate()
            End If
            ' Labour net is the request's field 9 value times the rate; e.g. 1.5 at 60.00 gives
            ' 90.00, and VAT at rate 20 adds 18.00.
            labourResult = requestCost * _labourRate
            requestVat = (labourResult * dms.get_VatRate(CInt(vatCode))) / 100
            _netRequests += labourResult
            If Not _isVatExempt Then
              _vatRequests += requestVat
            End If
          End If
        Next
      End If
    Next
    _totRequests = _netRequests + _vatRequests
    ' The quote totals use whatever parts totals were last computed, so they are only correct once
    ' CalculatePartsTotals has also run.
    CalculateQuoteTotals()
    Me.LblNetRequests.Text = $"£{Decimal.Round(_netRequests, 2, MidpointRounding.AwayFromZero).ToString("F2")}"
    Me.LblVatRequests.Text = $"£{Decimal.Round(_vatRequests, 2, MidpointRounding.AwayFromZero).ToString("F2")}"
    Me.LblTotRequests.Text = $"£{Decimal.Round(_totRequests, 2, MidpointRounding.AwayFromZero).ToString("F2")}"
  End Sub

  Private Sub CalculateQuoteTotals()
    ResetJobTotals()
    ' Plain sums of the two groups; it reads the group fields only and never recalculates them.
    _netQuote = _netRequests + _netParts
    _vatQuote = _vatRequests + _vatParts
    _totQuote = _totRequests + _totParts
    Me.LblNetJob.Text = $"£{Decimal.Round(_netQuote, 2, MidpointRounding.AwayFromZero).ToString("F2")}"
    Me.LblVatJob.Text = $"£{Decimal.Round(_vatQuote, 2, MidpointRounding.AwayFromZero).ToString("F2")}"
    Me.LblTotJob.Text = $"£{Decimal.Round(_totQuote, 2, MidpointRounding.AwayFromZero).ToString("F2")}"
  End Sub

  Private Sub CalculatePartsTotals()
    ResetPartsTotals()
    Dim bookedQty As Decimal
    Dim partCost As Decimal
    Dim partVat As Decimal
    Dim partCount = dms.get_Dcount("Parts", 1, 0)
    For partIndex As Integer = 1 To partCount
      bookedQty = Val(dms.get_data("Parts", 3, partIndex, 0))
      ' Unlike the grid, the totals use the line cost; e.g. 12.50 each times 4 gives 50.00, and at
      ' rate 20 the VAT is 10.00.
      partCost = dms.get_datamr2("Parts", 5, partIndex, 0) * bookedQty
      partVat = 0
      ' VAT is added only when the line cost is non-zero and a rate is present; the exempt flag is
      ' not checked for parts.
      If partCost <> 0 And Not String.IsNullOrEmpty(dms.get_data("Parts", 7, partIndex, 0)) Then
        partVat = (partCost * dms.get_datanumeric("Parts", 7, partIndex, 0)) / 100
      End If
      _netParts += partCost
      _vatParts += partVat
    Next
    _totParts = _netParts + _vatParts
    CalculateQuoteTotals()
    Me.LblNetParts.Text = $"£{Decimal.Round(_netParts, 2, MidpointRounding.AwayFromZero).ToString("F2")}"
    Me.LblVatParts.Text = $"£{Decimal.Round(_vatParts, 2, MidpointRounding.AwayFromZero).ToString("F2")}"
    Me.LblTotParts.Text = $"£{Decimal.Round(_totParts, 2, MidpointRounding.AwayFromZero).ToString("F2")}"
  End Sub

  Private Sub BtnManageParts_Click(sender As Object, e As EventArgs) Handles BtnQuoteParts.Click
    ' QuoteParts saves and opens the part screen; the list is reloaded here and reloaded again by
    ' Activated when the flag is set.
    QuoteParts()
    PopulatePartsList()
  End Sub

  Private Sub QuoteParts()
    SaveQuotation()
    _partQuoteScreenOpened = True
    JobCard.OpenPartQuotation(QuoteId)
  End Sub

  Private Sub BtnCloseScreen_Click(sender As Object, e As EventArgs) Handles BtnCloseScreen.Click
    If XtraMessageBox.Show($"Do you want to save this quote before closing?", "Wait a minute!", MessageBoxButtons.YesNo) = DialogResult.Yes Then
      SaveQuotation()
    End If
    NewQuotePanel.Visible = False
    Me.Text = $"Workshop Quotations"
    PopulateQuotations()
  End Sub

  Private Sub RptQuotations_RowClicked(rowno As Integer) Handles RptQuotations.RowClicked
    ' A single click only records the id and enables Delete; the quote is loaded on RowSelected.
    QuoteId = RptQuotations.Item(rowno, 0)
    BtnDeleteQuotation.Enabled = True
  End Sub

  Private Sub FrmWorkshopQuotation_Activated(sender As Object, e As EventArgs) Handles Me.Activated
    If _partQuoteScreenOpened Then
      ' Clearing the flag after the reload stops later activations from fetching the parts again.
      PopulatePartsList()
      CalculatePartsTotals()
      _partQuoteScreenOpened = False
    End If
  End Sub

  Private Sub GetMakeLabourRate()
    dms.CreateRecordOnly("MakeLabourRate")
    ' Looked up by the value in CustomerDetails field 6 value 18, the same value PopulateJobData
    ' copies as the vehicle.
    dms.set_data("MakeLabourRate", 1, 0, 0, dms.get_data("CustomerDetails", 6, 18, 0))
    dms.set_record("MakeLabourRate", dms.CallProg("WIN.GET.MAKE.LABOUR.RATE", dms.record("MakeLabourRate")))
    If Not String.IsNullOrEmpty(dms.get_data("MakeLabourRate", 1, 0, 0)) Then
      ' The returned value is divided by 100, so "6500" gives 65; an empty reply leaves the rate
      ' chosen earlier unchanged.
      _labourRate = CDbl(dms.get_data("MakeLabourRate", 1, 0, 0)) / 100
    End If
  End Sub
End Class
