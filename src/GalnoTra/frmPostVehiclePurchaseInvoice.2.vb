Imports System.Collections.Generic
Imports TalvoTia
Imports JalriTo
Imports System.Data.OleDb
Imports DevExpress.LookAndFeel


Imports System.Runtime.InteropServices ' Include the InteropServices namespace
Imports System.Data.SqlClient
Partial Public Class frmPostVehiclePurchaseInvoice
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' This creates no Vehicle or Data records and leaves _StockNo as Nothing.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        'This call is required by the Win Form Designer.
        InitializeComponent()
    End Sub
    Public Sub New(ByVal StockNo As String, ByVal VehicleDetails As String)
        MyBase.New()

        'This call is required by the Win Form Designer.
        InitializeComponent()

        _StockNo = StockNo

        ' ADDED 23/12/10 TO POPULATE EXTENDED AS POPULATED FROM THE ORDER SECTION USING POPULATEPUR
        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.None)
        ' The whole VehicleDetails string becomes the record's contents, and field 8 is read back
        ' from it below.
        dms.record("Vehicle").StringVal = VehicleDetails

        dms.createrecord("Data", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.None)
        ' These Data fields are filled identically in all three stock-number constructors, so a
        ' change here must be repeated in the other two.
        dms.data("Data", 1, 0, 0) = _StockNo
        dms.data("Data", 20, 0, 0) = "1"
        dms.data("Data", 21, 0, 0) = dmsuser.StaffNo
        dms.data("Data", 17, 2, 0) = "1"
        ' This reads field 8 of the Vehicle record, so the Vehicle record must be created and
        ' given VehicleDetails before this line.
        dms.data("Data", 23, 0, 0) = dms.data("Vehicle", 8, 0, 0)
        ' ADDED 23/12/10 TO POPULATE EXTENDED AS POPULATED FROM THE ORDER SECTION USING POPULATEPUR

        PopulateData()

    End Sub

    ''' <summary>
    ''' This loads the vehicle as the two-argument constructor does, then sets the invoice number
    ''' and allocates against the invoice it looks up.
    ''' </summary>
    Public Sub New(ByVal StockNo As String, ByVal VehicleDetails As String, ByVal InvoiceNo As String)
        MyBase.New()

        'This call is required by the Win Form Designer.
        InitializeComponent()

        _StockNo = StockNo

        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.None)
        dms.record("Vehicle").StringVal = VehicleDetails

        ' ADDED 23/12/10 TO POPULATE EXTENDED AS POPULATED FROM THE ORDER SECTION USING POPULATEPUR
        dms.createrecord("Data", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.None)
        dms.data("Data", 1, 0, 0) = _StockNo
        dms.data("Data", 20, 0, 0) = "1"
        dms.data("Data", 21, 0, 0) = dmsuser.StaffNo
        dms.data("Data", 17, 2, 0) = "1"
        dms.data("Data", 23, 0, 0) = dms.data("Vehicle", 8, 0, 0)
        ' ADDED 23/12/10 TO POPULATE EXTENDED AS POPULATED FROM THE ORDER SECTION USING POPULATEPUR

        PopulateData()

        'TF 1808 NOT POPULATING THE DATA FIELD 1 WHEN INVOICE NUMBER FILLED IN BECAUSE THE ROUTINE FAILS IF NOTHING THERE TO BEGIN WITH
        dms.data("Data", 3, 0, 0) = InvoiceNo

        ' The lookup uses the invoice number alone, while the make-based constructor calls
        ' lookupInvoiceByMake instead.
        lookupInvoice()


        ' Controls are refreshed after the invoice lookup and before AutoAllocate, the same order
        ' as in the make-based constructor.
        dms.RefreshControls()

        AutoAllocate()

    End Sub


    ''' <summary>
    ''' This works like the invoice constructor, but it also records the make, looks the invoice up
    ''' by make and checks the vehicle cost before the final allocation.
    ''' </summary>
    Public Sub New(ByVal StockNo As String, ByVal VehicleDetails As String, ByVal InvoiceNo As String, ByVal Make As String)
        MyBase.New()

        'This call is required by the Win Form Designer.
        InitializeComponent()

        _StockNo = StockNo

        ' _Make is set only here, so the other constructors leave it Nothing.
        _Make = Make

        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.None)
        dms.record("Vehicle").StringVal = VehicleDetails

        ' ADDED 23/12/10 TO POPULATE EXTENDED AS POPULATED FROM THE ORDER SECTION USING POPULATEPUR
        dms.createrecord("Data", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.None)
        dms.data("Data", 1, 0, 0) = _StockNo
        dms.data("Data", 20, 0, 0) = "1"
        dms.data("Data", 21, 0, 0) = dmsuser.StaffNo
        dms.data("Data", 17, 2, 0) = "1"
        dms.data("Data", 23, 0, 0) = dms.data("Vehicle", 8, 0, 0)
        ' ADDED 23/12/10 TO POPULATE EXTENDED AS POPULATED FROM THE ORDER SECTION USING POPULATEPUR

        PopulateData()

        'TF 1808 NOT POPULATING THE DATA FIELD 1 WHEN INVOICE NUMBER FILLED IN BECAUSE THE ROUTINE FAILS IF NOTHING THERE TO BEGIN WITH
        dms.data("Data", 3, 0, 0) = InvoiceNo

        lookupInvoiceByMake()
        dms.RefreshControls()
        AutoAllocate()
        ' The cost check runs between two AutoAllocate calls, so the final allocation reflects
        ' whatever the check leaves behind; keep this order when moving either call.
        checkVehicleCostByMake()
        AutoAllocate()
        dms.RefreshControls()

    End Sub


    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only on an explicit Dispose, not during finalisation.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

End Class
