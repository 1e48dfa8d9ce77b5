' Sets up a purchase-invoice posting form for one stock vehicle. Each constructor builds two
' in-memory records: "Vehicle" holds the passed details string, and "Data" is seeded with the
' stock number, source type "1", the current user's staff number and field 23 copied from Vehicle
' field 8. Each constructor then calls PopulateData. The invoice-number overloads also store the
' invoice in Data field 3, look it up, refresh the bound controls and auto-allocate. The
' make-aware overload uses a make-specific lookup and allocates again after checking vehicle cost
' by make.
Partial Public Class frmPostPurchaseInvoice
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Read-only, so it can only be assigned in a constructor; each overload sets it before writing
    ''' it into Data field 1.
    ''' </summary>
    Private ReadOnly _StockNo As String
    Friend WithEvents lblClosedDeal As DorleVo.DmsLabel
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents txtVat As DorleVo.DmsTextBox
    Friend WithEvents txtInvoiceDate As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    ''' <summary>
    ''' Only the four-argument constructor assigns this; the other overloads leave it Nothing.
    ''' </summary>
    Public _Make As String
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Private dsVehicle As DataSet
    Private dvVehicle As DataView

    ''' <summary>
    ''' Only the first constructor sets this explicitly, to False; the other overloads leave the
    ''' Boolean default, which is also False.
    ''' </summary>
    Private _InvalidInvoice As Boolean


    Public Sub New(ByVal StockNo As String, ByVal VehicleDetails As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _StockNo = StockNo
        ' The Vehicle record must exist and hold the details string before the Data record is
        ' seeded, because Data field 23 is copied from Vehicle field 8.
        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NullObjectIfNotFound)
        dms.record("Vehicle").StringVal = VehicleDetails
        dms.createrecord("Data", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NullObjectIfNotFound)
        dms.data("Data", 1) = _StockNo
        dms.data("Data", 20) = "1"                  ' source type
        dms.data("Data", 21) = dmsuser.StaffNo
        dms.data("Data", 17, 2) = "1"
        dms.data("Data", 23) = dms.data("Vehicle", 8)
        PopulateData()
        _InvalidInvoice = False
    End Sub

    Public Sub New(ByVal StockNo As String, ByVal VehicleDetails As String, ByVal InvoiceNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _StockNo = StockNo
        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NullObjectIfNotFound)
        dms.record("Vehicle").StringVal = VehicleDetails
        dms.createrecord("Data", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NullObjectIfNotFound)
        dms.data("Data", 1) = _StockNo
        dms.data("Data", 20) = "1"                  ' source type
        dms.data("Data", 21) = dmsuser.StaffNo
        dms.data("Data", 17, 2) = "1"
        dms.data("Data", 23) = dms.data("Vehicle", 8)
        PopulateData()
        ' The invoice number goes into Data field 3 after PopulateData has run and before
        ' lookupInvoice is called.
        dms.data("Data", 3) = InvoiceNo
        lookupInvoice()
        dms.RefreshControls()
        AutoAllocate()
    End Sub

    Public Sub New(ByVal StockNo As String, ByVal VehicleDetails As String, ByVal InvoiceNo As String, ByVal Make As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _StockNo = StockNo
        _Make = Make
        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NullObjectIfNotFound)
        dms.record("Vehicle").StringVal = VehicleDetails
        dms.createrecord("Data", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NullObjectIfNotFound)
        dms.data("Data", 1) = _StockNo
        dms.data("Data", 20) = "1"                  ' source type
        dms.data("Data", 21) = dmsuser.StaffNo
        dms.data("Data", 17, 2) = "1"
        dms.data("Data", 23) = dms.data("Vehicle", 8)
        PopulateData()
        dms.data("Data", 3) = InvoiceNo
        lookupInvoiceByMake()
        dms.RefreshControls()
        AutoAllocate()
        checkVehicleCostByMake()
        ' AutoAllocate runs a second time after checkVehicleCostByMake, and the last
        ' RefreshControls shows the state after that second pass.
        AutoAllocate()
        dms.RefreshControls()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer created no components, so the guard avoids a
        ' null call; the base Dispose runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
