' Builds one labour line for a vehicle job in a shared "vhcLabour" record: time, rate, labour
' code, discount, net, VAT percentage, VAT amount, total and description. Choosing a labour type
' loads matching job codes into a report. Selecting a row in that report derives the rate, the
' charge type and the VAT, then writes net, VAT and total. Later edits to time, rate, discount or
' VAT rerun a per-hour calculation and then the total. On load, a record with neither description
' nor total gets the customer's labour rate, fetched by job number.
Imports DevExpress.XtraEditors
Imports Signable.Api.REST.Models

Public Class FrmVhcAddLabour
    Inherits TalvoTia.frmDmsBase

#Region "Class's Variables"

    ''' <summary>
    ''' Decides how a rate becomes net and VAT: MenuPrice treats the rate as VAT-inclusive, SetPrice
    ''' as a fixed VAT-exclusive amount, and PerHour multiplies it by the time.
    ''' </summary>
    Private Enum LabourTypeCharge
        PerHour = 0
        MenuPrice = 1
        SetPrice = 2
    End Enum

    ''' <summary>
    ''' Set once by the constructor and used only to request the customer labour rate.
    ''' </summary>
    Private _jobNumber As String

#End Region

#Region "Public Properties"

    ''' <summary>
    ''' Each property below reads and writes one attribute of the vhcLabour record, the same storage
    ''' the calculations use. Attribute 9 (VAT amount) and attribute 8 have no property.
    ''' </summary>
    Public Property Time As String
        Get
            Time = dms.data("vhcLabour", 1, 0, 0)
        End Get
        Set(value As String)
            dms.data("vhcLabour", 1, 0, 0) = value
        End Set
    End Property

    Public Property Rate As String
        Get
            Rate = dms.data("vhcLabour", 2, 0, 0)
        End Get
        Set(value As String)
            dms.data("vhcLabour", 2, 0, 0) = value
        End Set
    End Property

    Public Property LabourCode As String
        Get
            LabourCode = dms.data("vhcLabour", 3, 0, 0)
        End Get
        Set(value As String)
            dms.data("vhcLabour", 3, 0, 0) = value
        End Set
    End Property

    Public Property Discount As String
        Get
            Discount = dms.data("vhcLabour", 4, 0, 0)
        End Get
        Set(value As String)
            dms.data("vhcLabour", 4, 0, 0) = value
        End Set
    End Property

    Public Property Net As String
        Get
            Net = dms.data("vhcLabour", 5, 0, 0)
        End Get
        Set(value As String)
            dms.data("vhcLabour", 5, 0, 0) = value
        End Set
    End Property

    Public Property VatPercentage As String
        Get
            VatPercentage = dms.data("vhcLabour", 6, 0, 0)
        End Get
        Set(value As String)
            dms.data("vhcLabour", 6, 0, 0) = value
        End Set
    End Property

    Public Property Total As String
        Get
            Total = dms.data("vhcLabour", 7, 0, 0)
        End Get
        Set(value As String)
            dms.data("vhcLabour", 7, 0, 0) = value
        End Set
    End Property

    Public Property Description As String
        Get
            Description = dms.data("vhcLabour", 10, 0, 0)
        End Get
        Set(value As String)
            dms.data("vhcLabour", 10, 0, 0) = value
        End Set
    End Property

#End Region

#Region "Constructor"

    Public Sub New(jobNumber As String)
        InitializeComponent()
        _jobNumber = jobNumber
    End Sub

#End Region

#Region "Form /Controls Events"

    Private Sub BtnVhcCancel_Click(sender As Object, e As EventArgs) Handles BtnVhcCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Sub RptVhcLabourTypes_RowSelected2(rowNo As Integer) Handles RptVhcLabourTypes.RowSelected2
        CalculateDataFromReport(rowNo)
    End Sub

    Private Sub CalculateDataFromReport(rowNo As Integer)
        Try
            ' The charge type follows the first non-zero rate found: report column 3 gives
            ' SetPrice, column 4 gives MenuPrice, and otherwise the customer labour rate gives
            ' PerHour.
            Dim labourType As LabourTypeCharge = LabourTypeCharge.SetPrice

            ' VAT is 20 percent only when column 8 reads exactly "True"; any other value gives 0.
            Dim vatRate As Integer = CInt(IIf(RptVhcLabourTypes.Item(rowNo, 8) = "True", 20, 0))
            Dim labourRate As Decimal
            Decimal.TryParse(RptVhcLabourTypes.Item(rowNo, 3), labourRate)

            If labourRate = 0 Then
                Decimal.TryParse(RptVhcLabourTypes.Item(rowNo, 4), labourRate)
                labourType = LabourTypeCharge.MenuPrice
            End If

            If labourRate = 0 Then
                ' This reads the value fetched by GetCustomerLabourRate; if it does not parse, the
                ' rate stays 0 and net and VAT come out as 0.
                Decimal.TryParse(dms.datamr2("labourRate", 1, 0, 0), labourRate)
                labourType = LabourTypeCharge.PerHour
            End If

            Dim discount As Decimal
            Decimal.TryParse(dms.data("vhcLabour", 4, 0, 0), discount)

            ' Attribute 2 keeps the undiscounted rate, and the discount affects only the
            ' calculation. For example, a rate of 80 with 10 percent off shows 80 and charges at
            ' 72.
            Dim baseRate As Decimal = labourRate
            If discount > 0 And labourRate > 0 Then
                labourRate = labourRate - (labourRate * discount / 100)
            End If

            Dim labourTime As Decimal
            Decimal.TryParse(RptVhcLabourTypes.Item(rowNo, 2), labourTime)

            dms.data("vhcLabour", 1, 0, 0) = labourTime
            dms.data("vhcLabour", 2, 0, 0) = baseRate
            dms.data("vhcLabour", 3, 0, 0) = RptVhcLabourTypes.Item(rowNo, 0)


            ' This must run before CalculateTotPrice, because the total reads the net (attribute
            ' 5) and VAT (attribute 9) written here.
            CalculateSetNetPrice(labourRate, labourType, labourTime, vatRate)

            dms.data("vhcLabour", 6, 0, 0) = vatRate
            CalculateTotPrice()

            dms.data("vhcLabour", 8, 0, 0) = "0"
            dms.data("vhcLabour", 10, 0, 0) = RptVhcLabourTypes.Item(rowNo, 1)
        Catch ex As Exception
            ' Errors are only logged, so attributes written before the failure keep their new
            ' values.
            WriteDiagnostics($"FrmVhcAddLabour.vb_CalculateDataFromReport() - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Total is net plus VAT amount, and an unparseable value counts as 0. For example, 108 + 21.60
    ''' gives 129.60.
    ''' </summary>
    Private Sub CalculateTotPrice()
        Dim exVatValue As Decimal
        Decimal.TryParse(dms.data("vhcLabour", 5, 0, 0), exVatValue)

        Dim vat As Decimal
        Decimal.TryParse(dms.data("vhcLabour", 9, 0, 0), vat)

        dms.data("vhcLabour", 7, 0, 0) = exVatValue + vat
    End Sub

    'Recalculates the net price when the user has changed the time, rate, discount or vat percentage
    Private Sub CalculateEditedNetPrice()
        Dim vat As Integer
        Integer.TryParse(dms.data("vhcLabour", 6, 0, 0), vat)

        Dim labourRate As Decimal
        ' Attribute 1 is read into labourRate and attribute 2 into labourTime. The discount is
        ' applied to the attribute 1 value, and PerHour multiplies the two, so the product drops
        ' by the same percentage either way.
        Decimal.TryParse(dms.data("vhcLabour", 1, 0, 0), labourRate)

        Dim labourTime As Decimal
        Decimal.TryParse(dms.data("vhcLabour", 2, 0, 0), labourTime)


        Dim discount As Decimal
        Decimal.TryParse(dms.data("vhcLabour", 4, 0, 0), discount)

        If discount > 0 And labourRate > 0 Then
            labourRate = labourRate - (labourRate * discount / 100)
        End If

        ' After any edit the line is always recalculated as PerHour, so a menu or set price from
        ' the report becomes time times rate.
        CalculateSetNetPrice(labourRate, LabourTypeCharge.PerHour, labourTime, vat)
    End Sub

    ''' <summary>
    ''' Worked examples at 20 percent VAT. MenuPrice 120 gives net 100 and VAT 20. SetPrice 100
    ''' gives net 100 and VAT 20. PerHour with 1.5 hours at 72 gives net 108 and VAT 21.60. Both
    ''' results are rounded to 2 decimals.
    ''' </summary>
    Private Sub CalculateSetNetPrice(labourRate As Decimal, labourType As LabourTypeCharge, labourTime As Decimal,
                                     vatRate As Integer)
        Dim labourVatValue As Decimal
        Dim labourExVat As Decimal
        Select Case labourType
            Case LabourTypeCharge.MenuPrice
                ' A zero menu price with VAT leaves both net and VAT at 0.
                If vatRate > 0 Then
                    If labourRate > 0 Then
                        labourExVat = labourRate / (100 + vatRate) * 100
                        labourVatValue = labourRate - labourExVat
                    End If
                Else
                    labourExVat = labourRate
                End If
            Case LabourTypeCharge.SetPrice
                If vatRate > 0 And labourRate > 0 Then
                    labourVatValue = (labourRate * vatRate) / 100
                End If
                labourExVat = labourRate
            Case Else
                labourExVat = labourTime * labourRate

                If vatRate > 0 Then
                    labourVatValue = (labourExVat * vatRate) / 100
                End If
        End Select
        dms.data("vhcLabour", 5, 0, 0) = Decimal.Round(labourExVat, 2)
        dms.data("vhcLabour", 9, 0, 0) = Decimal.Round(labourVatValue, 2)
    End Sub

    ''' <summary>
    ''' When the attribute does not parse, it is reset to 0 and a message is shown. False is
    ''' returned so the caller skips recalculation.
    ''' </summary>
    Private Function ValidDecimalValue(amc As Integer) As Boolean
        Dim labourNum As Decimal

        If Decimal.TryParse(dms.data("vhcLabour", amc, 0, 0), labourNum) Then
            Return True
        End If
        dms.data("vhcLabour", amc, 0, 0) = 0.0
        XtraMessageBox.Show("Invalid value", "Oh no!", MessageBoxButtons.OK)
        Return False
    End Function

    ''' <summary>
    ''' Only time and rate must be non-empty; discount and VAT may be blank and then count as 0.
    ''' </summary>
    Private Function AllValueForCalculationFilled() As Boolean
        If dms.data("vhcLabour", 1, 0, 0).IsNullOrEmpty() OrElse
           dms.data("vhcLabour", 2, 0, 0).IsNullOrEmpty() Then
            Return False
        End If
        Return True
    End Function

    Private Sub TxtTime_DmsUpdated() Handles TxtTime.DmsUpdated
        If ValidDecimalValue(1) AndAlso AllValueForCalculationFilled() Then
            CalculateEditedNetPrice()
            CalculateTotPrice()
        End If
    End Sub

    Private Sub TxtRate_DmsUpdated() Handles TxtRate.DmsUpdated
        If ValidDecimalValue(2) AndAlso AllValueForCalculationFilled() Then
            CalculateEditedNetPrice()
            CalculateTotPrice()
        End If
    End Sub

    Private Sub TxtDiscount_DmsUpdated() Handles TxtDiscount.DmsUpdated
        ' The discount is only checked, never reset, so a non-numeric discount simply skips
        ' recalculation.
        If IsNumeric(dms.data("vhcLabour", 4, 0, 0)) AndAlso AllValueForCalculationFilled() Then
            CalculateEditedNetPrice()
            CalculateTotPrice()
        End If
    End Sub

    ''' <summary>
    ''' The VAT value is not validated here; a non-integer attribute 6 is read as 0 by
    ''' CalculateEditedNetPrice.
    ''' </summary>
    Private Sub LkpVatRate_Changed() Handles LkpVatRate.Changed
        If AllValueForCalculationFilled() Then
            CalculateEditedNetPrice()
            CalculateTotPrice()
        End If
    End Sub

    Private Sub BtnSaveVhcLabour_Click(sender As Object, e As EventArgs) Handles BtnSaveVhcLabour.Click
        ' No validation runs on save; the caller gets OK with whatever the vhcLabour record holds.
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Async Sub FrmVhcAddLabour_Load(sender As Object, e As EventArgs) Handles Me.Load
        Await LkpVhcLabourType.PopulateLookupAsync("PROFILE.TABLES", "JOB.GROUPS")
        ' Only a new line, with no description and no total, fetches the customer rate, so
        ' reopening an existing line keeps its stored rate.
        If dms.data("vhcLabour", 10, 0, 0).IsNullOrEmpty() And dms.data("vhcLabour", 7, 0, 0).IsNullOrEmpty() Then
            Await GetCustomerLabourRate()
        End If
    End Sub

    Private Async Function GetCustomerLabourRate() As Task
        dms.CreateRecordOnly("labourRate")
        dms.data("labourRate", 1, 0, 0) = _jobNumber
        ' The server program receives the job number in attribute 1 and returns the record. Its
        ' first multivalue is copied into Rate and is also the PerHour fallback used when a report
        ' row is selected.
        dms.record("labourRate") = Await dms.CallProgAsync("WIN.GET.CUSTOMER.LABOUR.RATE", dms.record("labourRate"))
        dms.data("vhcLabour", 2, 0, 0) = dms.datamr2("labourRate", 1, 0, 0)
    End Function

#End Region

#Region "Lookups Change Events"

    Private Async Sub LkpVhcLabourType_Changed() Handles LkpVhcLabourType.Changed
        Await PopulateLabours()
    End Sub

#End Region

#Region "Methods"

    Private Async Function PopulateLabours() As Task
        Try

            ' The user's branch number and a fixed "1" in attribute 6 are added to the search
            ' record before the report is filled; its other attributes are used as already set.
            dms.data("vhcLabourSearch", 3, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.data("vhcLabourSearch", 6, 0, 0) = "1"

            Await RptVhcLabourTypes.PopulateCallAsync("WIN.WORKS.JOB.CODE.GET",
                                                            dms.record("vhcLabourSearch"), False)
        Catch ex As Exception
            WriteDiagnostics($"FrmVhcAddLabour_LkpVhcLabourType_Changed - Error: {ex.Message}", Nothing)
        End Try
    End Function

    Private Async Function GetLabourRate() As Task
        ' Reads the branch's LABOUR.RATE parameter into the labourRate record, the same record the
        ' PerHour fallback is taken from.
        Await dms.ReadRecordAsync("labourRate", "PARAMETERS", $"LABOUR.RATE.{TalvoTia.frmDmsBase.dmsuser.BranchNo}")
    End Function

#End Region

End Class
