' A customer lookup dialog that searches customers through a server-side populate call or creates
' a new customer, then hands the chosen id back through CustomerId and DialogResult. The search
' criteria live in the "Xref" record, which the constructor creates. PhoneNumber reads and writes
' field 4 of that record, and the search fills extra fields before passing the whole record to the
' grid. Row selection can open a vehicle picker or call a server program. The selection and update
' paths set OK, and creation sets Yes.
Imports DorleVo.clsDmsData
Imports TalvoTia.frmDmsBase
Imports PrideRel
Imports Navigator.Extensions

Friend Class frmCustomerSearch
	Inherits TalvoTia.frmDmsBase

	''' <summary>
	''' The row from the last grid click. BtnUpdate_Click reads it to find the customer to update.
	''' </summary>
	Private _currentRow As Int32
  Private _PxRegNo As String
  Private _NoVehicleSearch As Boolean
  Private _Hire As Boolean
  Private _IsFromEnquiry As Boolean
  ''' <summary>
  ''' When this is True and a phone number is preset, the load handler runs a search instead of
  ''' creating a customer.
  ''' </summary>
  Private _noCreatePhone As Boolean = False

	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()

    ' The dialog starts as Ignore. The selection and update paths later set OK, and the create
    ' path sets Yes.
    DialogResult = DialogResult.Ignore
    ' Xref must exist before PhoneNumber is set or a search runs, because both use its fields.
    dms.CreateRecordOnly("Xref")
    'Add any initialization after the InitializeComponent() call.
	End Sub
  Public Property PxRegNo As String
    Get
      Return _PxRegNo
    End Get
    Set(value As String)
      _PxRegNo = value
    End Set
  End Property
  Public Property NoVehicleSearch As Boolean
    Get
      Return _NoVehicleSearch
    End Get
    Set(value As Boolean)
      _NoVehicleSearch = value
    End Set
  End Property
  Public Property Hire As Boolean
    Get
      Return _Hire
    End Get
    Set(value As Boolean)
      _Hire = value
    End Set
  End Property
  Public Property IsFromEnquiry As Boolean
    Get
      Return _IsFromEnquiry
    End Get
    Set(value As Boolean)
      _IsFromEnquiry = value
    End Set
  End Property
  Public Property noCreatePhone As Boolean
    Get
      Return _noCreatePhone
    End Get
    Set(value As Boolean)
      _noCreatePhone = value
    End Set
  End Property
  ''' <summary>
  ''' Setting this before showing the dialog seeds both the search and the fourth argument of
  ''' CreateCustomer.
  ''' </summary>
  Public Property PhoneNumber As String
    Get
      Return dms.data("Xref", 4, 0, 0)
    End Get
    Set(value As String)
      dms.data("Xref", 4, 0, 0) = value
    End Set
  End Property
  Public ReadOnly Property Customer As String
    Get
      Return CustomerId
    End Get
  End Property

  Private Sub FrmCustomerSearch_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
    Try

      ' With a preset phone number and creation allowed, a customer is created at once and the
      ' dialog closes with Yes.
      If Not PhoneNumber.IsNullOrEmpty And Not noCreatePhone Then
        DmsTextBox4.Text = PhoneNumber
        CreateCustomer()
      End If
      If Not PhoneNumber.IsNullOrEmpty And noCreatePhone Then
        ' PerformClick runs the async search handler, so the load handler carries on before any
        ' results arrive.
        btnSearch.PerformClick()
      End If
      grdSearchList.GroupBar = False
    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmCustomerSearch.frmCustomerSearch_Load - Error: " & ex.Message)
    End Try
    DmsTextBox1.Focus()

  End Sub

  Private Sub GrdSearchList_RowSelected(RowNo As System.Int32) Handles grdSearchList.RowSelected

    Try
      Dim isMulti As Boolean = True
      ' Here False means "open the vehicle picker". For example, column 9 reads "Multiple
      ' Vehicles" and NoVehicleSearch is False, so isMulti becomes False and SelectCustomer shows
      ' frmCustomerMultiVehicleSelect.
      If grdSearchList.Item(RowNo, 9) = "Multiple Vehicles" And Not NoVehicleSearch Then
        isMulti = False
      End If
      SelectCustomer(grdSearchList.Item(RowNo, 0), isMulti)
    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmCustomerSearch.grdSearchList_RowSelected - Error: " & ex.Message)
    End Try

  End Sub

  Public Sub DmsShowDialog()
    MyBase.ShowDialog()
  End Sub

  ''' <summary>
  ''' When multi is False, the vehicle picker opens. When it is True, field 37 of the Vehicle record
  ''' decides whether a new customer id is generated.
  ''' </summary>
  Private Sub SelectCustomer(ByVal custId As String, Optional ByVal multi As Boolean = False)
		Try
			CustomerId = custId
      ' The vehicle record is loaded before either branch, because the else branch reads field 37
      ' from it.
      dms.CreateRecord("Vehicle", "CUSTOMERS.VEHICLES", CustomerId)
      If multi = False Then
        'Changed reference form to frmCustomerMultiVehicleSelect due to removing no of vehicles column from permanent file
        Using fcmvm As New frmCustomerMultiVehicleSelect(CustomerId)
          If IsFromEnquiry = True Then
            fcmvm.isFromEnquiry = IsFromEnquiry
          End If
          fcmvm.ShowDialog()
          ' A cancelled picker exits without setting DialogResult, so this form stays open and
          ' CustomerId keeps custId.
          If fcmvm.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
          Else
            If IsFromEnquiry = True Then
              PxRegNo = fcmvm.RegNo
            End If
            CustomerId = fcmvm.CustomerID
          End If
        End Using
			Else
        ' Create A New Customer if Single Create New Vehicle
        If dms.datanumeric("Vehicle", 37, 1, 0) = 1 Then
          ' When field 37 equals 1, the server program receives the current id in tmp field 1 and
          ' returns a replacement customer id in field 2.
          dms.CreateRecordOnly("tmp")
          dms.data("tmp", 1, 0, 0) = CustomerId
          dms.CreateRecordOnly("NewCustId")
          dms.record("NewCustId") = dms.callprog("WIN.CUSTOMER.CREATE.NEW.VEHICLE", dms.record("tmp"))
          CustomerId = dms.data("NewCustId", 2, 0, 0)
        End If
      End If
      DialogResult = Windows.Forms.DialogResult.OK
      Close()
    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmCustomerSearch.SelectCustomer - Error: " & ex.Message)
    End Try
  End Sub

  Private Sub GrdSearchList_RowClicked(ByVal rowno As System.Int32) Handles grdSearchList.RowClicked
    Try
      ' Clicking a row only arms the Update and Add New Vehicle buttons. Double-select is handled
      ' by RowSelected.
      _currentRow = rowno
      btnUpdate.Enabled = True
      'ADD NEW VEHICLE for one visit flag as non editable
      BtnAddNewVehicle.Visible = True
    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmCustomerSearch.grdSearchList_RowClicked - Error: " & ex.Message)
    End Try
  End Sub

  Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
    Try

      Dim custId As String = grdSearchList.Item(_currentRow, 0)
      CustomerId = custId
      dms.CreateRecord("Vehicle", "CUSTOMERS.VEHICLES", CustomerId)
			' The customer screen opens for the remembered row before this dialog closes with OK.
			With New Customer
        .DisplayCustomer(custId, True, "")
      End With


      DialogResult = DialogResult.OK
      Close()

    Catch ex As System.Exception
      WriteDiagnostics("frmCustomerSearch.btnUpdate_Click - Error: " & ex.Message)
    End Try

  End Sub

  Private Sub BtnNewCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewCustomer.Click
    Try

      CreateCustomer()

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmCustomerSearch.btnNewCustomer_Click - Error: " & ex.Message)
    End Try

  End Sub

  Private Sub CreateCustomer()
    'Used New Function to Create Customer and Asign CustomerId to customerId property to accessible by outside
    With New Customer
      ' Xref fields 1 to 5 carry whatever criteria were typed, plus the Hire flag, into the new
      ' customer record.
      .CreateCustomer(dms.data("Xref", 1, 0, 0), dms.data("Xref", 2, 0, 0), dms.data("Xref", 3, 0, 0), dms.data("Xref", 4, 0, 0), dms.data("Xref", 5, 0, 0), Hire, True)
      CustomerId = .customerId
    End With

    ' Yes, rather than OK, lets the caller tell a newly created customer from a selected one.
    DialogResult = DialogResult.Yes
    Close()
  End Sub

  Private Sub PanelControl2_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelControl2.Paint

  End Sub

  Private Sub grdSearchList_Leave(sender As Object, e As System.EventArgs) Handles grdSearchList.Leave

  End Sub

  'on add new vehicle leading to customer screen
  Private Sub BtnAddNewVehicle_Click(sender As Object, e As EventArgs) Handles BtnAddNewVehicle.Click
    Try
      Dim regNO As String

      dms.CreateRecordOnly("tmp")
      dms.CreateRecordOnly("Result")
      ' The current grid selection is used here, not _currentRow. If the id is empty, nothing is
      ' sent.
      dms.data("tmp", 1, 0, 0) = grdSearchList.Item(grdSearchList.SelectedRowIndex, 0)
      If dms.data("tmp", 1, 0, 0) = Nothing Then
        Exit Sub
      End If
      ' Field 2 fixed at 2 and field 3 holding the staff number make up the rest of the request.
      dms.data("tmp", 2, 0, 0) = 2
      dms.data("tmp", 3, 0, 0) = dmsuser.StaffNo
      dms.record("Result") = dms.callprog("WIN.CUSTOMER.ADD.REPLACE.VEHICLE", dms.record("tmp"))
      ' A "0" in field 1 means the server call failed, and field 2 then holds the message.
      ' Otherwise field 2 holds the registration number.
      If dms.data("Result", 1, 0, 0) = "0" Then
        clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Replace Vehicle")
        Exit Sub
      End If
      regNO = dms.data("Result", 2, 0, 0)
      'Proceed to Vehicle Screen
      Using vehicleForm As New frmCustomerVehicle(regNO, "", True)
        If vehicleForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
          vehicleForm.Dispose()
          ' multi takes its default of False, so SelectCustomer opens the vehicle picker for this
          ' customer.
          Call SelectCustomer(grdSearchList.Item(grdSearchList.SelectedRowIndex, 0))
        Else
          vehicleForm.Dispose()
        End If
      End Using
    Catch ex As Exception
      WriteDiagnostics("frmCustomerSearch.BtnAddNewVehicle_Click - Error: " & ex.Message)
    End Try
  End Sub

  Private Async Sub BtnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
    Try
      BtnAddNewVehicle.Visible = False
      btnNewCustomer.Enabled = True
      grdSearchList.Visible = True
      Cursor = Cursors.WaitCursor
      ' Before the call, field 7 is set to 1, field 11 to the user's branch, and field 10 to the
      ' hire flag as 1 or 0.
      dms.data("Xref", 7, 0, 0) = 1
      dms.data("Xref", 11, 0, 0) = dmsuser.BranchNo
      If Hire = True Then
        dms.data("Xref", 10, 0, 0) = 1
      Else
        dms.data("Xref", 10, 0, 0) = 0
      End If
      ' The call is awaited, so the Finally block restores the cursor only after the grid has been
      ' populated or the call has failed.
      Await grdSearchList.PopulateCallAsync("POPULATE.CUSTOMER.TABLE", dms.record("Xref"), False)
    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmCustomerSearch.btnSearch_Click - Error: " & ex.Message)

    Finally
      Cursor = Cursors.Default
    End Try

  End Sub


End Class
