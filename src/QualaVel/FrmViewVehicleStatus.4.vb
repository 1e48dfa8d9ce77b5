' Form code for viewing the status of one stock vehicle. The constructor stores the stock number
' and docks the ribbon, and licence checks on the DMS user then decide which ribbon buttons and
' tabs appear. The advert and backup helpers work through named records on the shared dms object,
' so each record is created before its fields are set or copied.
Imports TalvoTia
Imports DorleVo.clsDmsData
Imports EvlaTo
Imports DorleVo
Imports JalriTo
Imports PrideRel
Imports DevExpress.XtraEditors
Imports DmsObjects

Partial Public Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    Private _appraisalNumber As String = String.Empty
    Private _pxNo As Integer = 1
    Private _stockNo As String = String.Empty

    Private _enquiryNo As String = String.Empty
    Private _advertiseOnAutotrader As Boolean = False

    Public Sub New(ByVal stockNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Stored before any other setup because the Ford tab later reads it.
        _stockNo = stockNo
        grpVehicle.Controls.Add(RibbonControl1)

        ' Add any initialization after the InitializeComponent() call.
        DmsTextBox2.ScrollBars = ScrollBars.Vertical
    End Sub
    Private Sub PopulateData()
        _populateData(False)
    End Sub
    Private Function PopulateDataAsync() As Task(Of Task())
        ' The synchronous wrapper calls the same routine but discards the returned tasks.
        Return _populateData(True)
    End Function

    Private Sub SetAutoTraderButtonAccess()
        ' The AutoTrader advert buttons serve a vehicle marked for AutoTrader (vehicle field 206 is
        ' 1) at a dealer holding the AUTOTRADER licence.
        Dim allowed As Boolean = _advertiseOnAutotrader AndAlso dms.hasLicence("AUTOTRADER")
        ' Both AutoTrader buttons follow one rule, so they are always enabled or disabled
        ' together.
        BtnAutoTraderStockManagement.Enabled = allowed
        BtnAutoTraderStockManagement2.Enabled = allowed
    End Sub
    Private Sub selectNewAdvertise()
        dms.CreateRecordOnly("param")
        dms.CreateRecordOnly("resad")
        dms.data("param", 1, 0, 0) = ""
        ' The blanked param record is passed to WIN.CHECK.ADVERTSCREEN, and the result replaces
        ' the resad record.
        dms.record("resad") = dms.calc("WIN.CHECK.ADVERTSCREEN", dms.record("param"))
    End Sub
    Private Sub InitiliazeValuationService()
        If dmsuser.HasLicence("CAP") = True Then
            btnValuation.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            btnValuation.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If
    End Sub
    Private Sub InitializeFordServices()
        If dmsuser.HasLicence("Ford") = True Then
            TabControlMain.TabPages.Add("Ford Vista")

            Dim newTabFord As New DorleVo.FordVista
            newTabFord.Left = 15
            newTabFord.Top = 20
            newTabFord.StockNumber = _stockNo
            newTabFord.DmsDataControl = dms
            newTabFord.SetDmsControl()
            Dim intTemp As Integer = TabControlMain.TabPages.Count
            ' TabPages.Add appends, so Count minus one indexes the Ford Vista tab just added, e.g.
            ' 3 tabs gives index 2.
            TabControlMain.TabPages(intTemp - 1).Controls.Add(newTabFord)

        End If
    End Sub
    Private Sub SetCapVehicleOptionsRetriverService()

    End Sub
    Private Sub CreateRecordBackup()
        ' A backup that already holds data is kept, so repeated calls never overwrite the first
        ' snapshot of Vehicle.
        If (dms.RecordExists("VehicleBak") = False OrElse dms.record("VehicleBak").StringVal = "") Then
            dms.createrecord("VehicleBak", "PARAMETERS", "JUNK", ReadAction.Read)
            dms.record("VehicleBak") = dms.record("Vehicle")
        End If
    End Sub
End Class
