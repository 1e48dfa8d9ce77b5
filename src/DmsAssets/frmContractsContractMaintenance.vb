' Edits one contract held in the shared dms record store as "Contract", reading it through
' WIN.CONTRACTS.READ and saving it through WIN.CONTRACTS.WRITE. The parameterless constructor
' seeds a new record, while the other constructor loads an existing one by number. Each save
' copies the returned contract number into _ContractNo. The invoice and vehicle lists use that
' number as their key, passed in the "tmp" record.
Imports DevExpress.XtraEditors
Imports PrideRel
Imports DorleVo

Public Class frmContractsContractMaintenance

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Empty for a new contract until saveContract sets it from Result field 2.
    ''' </summary>
    Private _ContractNo As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Contract")
        ' Field 1 set to "New" marks an unsaved contract, and btnClose_Click checks it to report
        ' the number the back end assigns.
        dms.data("Contract", 1) = "New"
        dms.data("Contract", 5) = clsDmsData.Date()
    End Sub

    Public Sub New(ByVal ContractNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Contract")
        dms.data("Contract", 1) = ContractNo
        _ContractNo = ContractNo

        loadContract()

    End Sub

#End Region

    Private Sub frmContractsContractMaintenance_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        saveContract()
        ' saveContract does not change the Contract record, so field 1 still reads "New" for a
        ' contract created in this form.
        If dms.data("Contract", 1) = "New" Then
            clsDmsData.DmsMsgbox("Contract No: " & dms.data("Result", 2) & "Created", MsgBoxStyle.Information, "Contract Maintenance")
        End If

        Me.Close()

    End Sub

    Private Sub saveContract()
        dms.CreateRecordOnly("Result")
        dms.Record("Result") = dms.CallProg("WIN.CONTRACTS.WRITE", dms.Record("Contract"))

        _ContractNo = dms.data("Result", 2)
    End Sub

    Private Sub loadContract()
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = _ContractNo
        dms.CreateRecordOnly("Contract")
        ' The read replaces the whole Contract record with what the back end returns for the
        ' number in tmp field 1.
        dms.Record("Contract") = dms.CallProg("WIN.CONTRACTS.READ", dms.Record("tmp"))
        populateVehicles()
    End Sub

    Private Sub btnSelectCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectCustomer.Click

        Dim frm As New frmContractsCustomerSearch(False)
        frm.BringToFront()
        frm.ShowDialog()

        If frm.DialogResult = DialogResult.OK Then
            dms.data("Contract", 2) = frm.CustomerId
            dms.data("Contract", 3) = frm.CustomerName
            dms.data("Contract", 4) = frm.CustomerAddress

            ' The customer's account number fills field 6 only when it is blank, so an account
            ' already entered is kept.
            If dms.data("Contract", 6) = "" Then dms.data("Contract", 6) = frm.CustomerAccountNo
        End If

    End Sub

#Region "Invoices"

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedPageChanged
        ' Invoices load each time their tab is selected, not when the form opens.
        If TabControl1.SelectedTabPage Is tabInvoices Then
            populateInvoices()
        End If
    End Sub

    Private Sub populateInvoices()

        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = _ContractNo
        rptInvoices.PopulateCallAsync("WIN.CONTRACTS.INVOICE.REPORT", dms.Record("tmp"), False)

    End Sub

#End Region

#Region "Vehicles"

    Private Sub addVehicle()
        ' Saving and then reloading gives a new contract a real number in _ContractNo before the
        ' vehicle dialog receives it.
        saveContract()
        loadContract()

        Dim FrmAddVehicle As New frmContractsVehicleAdd(_ContractNo)
        FrmAddVehicle.ShowDialog()
        populateVehicles()
    End Sub

    Private Sub btnAddVehicle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddVehicle.Click

        addVehicle()

    End Sub

    Private Sub populateVehicles()
        ' This relies on "tmp" still holding the contract number set by loadContract or
        ' populateInvoices.
        tblVehicles.PopulateCall("WIN.CONTRACTS.VEHICLE.LIST", dms.Record("tmp"))
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub tblVehicles_RowSelected(ByVal RowNo As Integer) Handles tblVehicles.RowSelected
        ' Column 1 of the chosen row is passed as the vehicle key. The list is refreshed after the
        ' dialog closes.
        Dim frmVehicle As New frmContractsVehicle(tblVehicles.data(RowNo, 1, 1))
        frmVehicle.ShowDialog()

        populateVehicles()
    End Sub

    Private Sub tabVehicles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabVehicles.Click

    End Sub
#End Region

    Private Sub rptInvoices_RowSelected(ByVal RowNo As Integer) Handles rptInvoices.RowSelected

        With New DmsObjects.Functions
            ' Opens the invoice keyed by column 0 of the selected row, for the logged-in user's
            ' branch.
            Call .GetDocument("INVOICE", rptInvoices.Item(RowNo, 0), True, TalvoTia.frmDmsBase.dmsuser.BranchNo, False, 5, 1, True)
        End With


    End Sub

End Class
