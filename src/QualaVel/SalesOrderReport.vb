' Shows a branch's sales orders in a grid and lets the user open, export, print or analyse them.
' Each constructor first creates a "BranchList" record holding the user's branch number. The Shown
' event and the report button both call PopulateData. PopulateData copies that branch into a
' "PARS" record, adds flag and salesman fields, and awaits a stored call that fills the table. The
' role properties show or hide controls, and their backing fields change which parameters are
' sent.
Imports System.Windows.Forms
Imports Navigator.Core.Common.Helpers
Imports DorleVo.FormExtensions

Public Class SalesOrderReport


    ''' <summary>
    ''' These public fields back the role properties below. Assigning a field directly skips the
    ''' property setter, so the button and panel visibility are not updated.
    ''' </summary>
    Public _SalesManager As Boolean = False
    Public _GeneralManager As Boolean = False
    Public _VehicleAdmin As Boolean = False

    ''' <summary>
    ''' Shown reads these values. The parameterless constructor leaves them at these defaults, and
    ''' _salesmanNo stays Nothing.
    ''' </summary>
    Private ReadOnly _sold As Boolean = True
    Private ReadOnly _notClosed As Boolean = False
    Private ReadOnly _salesmanNo As String
    Private ReadOnly _delivered As Boolean = True
    Private ReadOnly _scheduled As Boolean = True
    Private ReadOnly _estDelivery As Boolean = True


    Public Sub New()
        InitializeComponent()
        dms.CreateRecordOnly("BranchList")
        dms.datanumeric("BranchList", 1, 0, 0) = dmsuser.BranchNo
    End Sub

    Public Sub New(ByVal Sold As Boolean, ByVal NotClosed As Boolean, ByVal SalesmanNo As String, ByVal Delivered As Boolean, ByVal Scheduled As Boolean, ByVal estDelivery As Boolean)
        InitializeComponent()

        _sold = Sold
        _notClosed = NotClosed
        _salesmanNo = SalesmanNo
        _delivered = Delivered
        _scheduled = Scheduled
        _estDelivery = estDelivery

        dms.CreateRecordOnly("BranchList")
        dms.datanumeric("BranchList", 1, 0, 0) = dmsuser.BranchNo
    End Sub

    Public Property SalesManager As Boolean
        Get
            Return _SalesManager
        End Get
        Set(ByVal Value As Boolean)
            _SalesManager = Value
            ' VehicleAdmin also sets this visibility, so whichever of the two properties is set
            ' last decides it.
            btnProfitAnalysis.Visible = Value
        End Set
    End Property

    Public Property GeneralManager As Boolean
        Get
            Return _GeneralManager
        End Get
        Set(ByVal Value As Boolean)
            _GeneralManager = Value
            If Value = True Then
                Panel1.Visible = True
                ' The table moves relative to where it is now. For example, with Top 100 and a
                ' panel height of 40, setting True moves the table to 140 and setting False moves
                ' it back to 100.
                DmsTable.Top = DmsTable.Top + Panel1.Height
            Else
                Panel1.Visible = False
                DmsTable.Top = DmsTable.Top - Panel1.Height
            End If
        End Set
    End Property

    Public Property VehicleAdmin As Boolean
        Get
            Return _VehicleAdmin
        End Get
        Set(ByVal Value As Boolean)
            _VehicleAdmin = Value
            btnProfitAnalysis.Visible = Value
        End Set
    End Property

    Private Sub SalesOrderReport_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        ' Shown uses the values from the constructor, falling back to the logged-in user's staff
        ' number when no salesman was given.
        PopulateData(_sold, _notClosed, If(_salesmanNo, dmsuser.StaffNo), _delivered, _scheduled, _estDelivery)
    End Sub


    Private Sub DmsTable_RowSelected(ByVal RowNo As Integer) Handles DmsTable.RowSelected
        Try
            Dim SalesOrderNo As String = DmsTable(RowNo, "Order No")

            ' The sales order window is loaded by name and called late-bound, so a missing
            ' assembly or member only shows up at run time and lands in the Catch below.
            Dim dmsPickWin As Object = DmsObjects.Functions.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder", Nothing)
            ' A user who has this privilege code, or who has the sales-manager flag, gets the
            ' approval retrieval. Everyone else gets the plain retrieval.
            If dmsuser.HasPrivilege("1570") Or _SalesManager = True Then
                dmsPickWin.retrieveapproval(SalesOrderNo)
            Else
                dmsPickWin.retrieve(SalesOrderNo)
            End If


        Catch ex As Exception
            DorleVo.clsDmsData.DmsMsgbox("Unable to retrieve Sales Order!", MsgBoxStyle.Information, "DMS Sales Order")
            WriteDiagnostics("QualaVel.Reports.SalesOrderReport.DmsTable_RowSelected Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub mnuExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            DmsTable.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.SalesOrderReport.mnuExport_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            DmsTable.Heading = "Sales Order Progress Report for Branch " & CStr(dmsuser.BranchNo)
            DmsTable.Print("")
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.SalesOrderReport.mnu_Print_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.SalesOrderReport.mnuExit_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Try
            ' The sold and not-closed flags are fixed here and the salesman is always the current
            ' user. Only the three checkboxes vary. PopulateData is an Async Sub, so this Try only
            ' catches what fails before its first Await.
            PopulateData(True, False, dmsuser.StaffNo, chkIncludeDelivered.Checked, chkIncludeScheduled.Checked, chkIncludeUnscheduled.Checked)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.SalesOrderReport.btnReport_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnProfitAnalysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProfitAnalysis.Click
        Try
            Using Report As New frmVehicleSalesAnalysisCollection
                ' The dialog opens only when the grid has rows. The selected row is passed only
                ' when one is set.
                If DmsTable.Splits(0).Rows.Count > 0 Then
                    Report.Report = DmsTable
                    If DmsTable.Row >= 0 Then
                        Report.SelectedRow = DmsTable.Row
                    End If
                    Report.ShowDialog()
                End If
            End Using
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.SalesOrderReport.btnProfitAnalysis_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Public Async Sub PopulateData(ByVal Sold As Boolean, ByVal NotClosed As Boolean, ByVal SalesmanNo As String, ByVal Delivered As Boolean, ByVal Scheduled As Boolean, ByVal estDelivery As Boolean)

        dms.CreateRecordOnly("PARS")
        ' The branch comes from the "BranchList" record that the constructor fills, so a
        ' constructor must have run before this call.
        dms.data("PARS", 1, 0, 0) = dms.data("BranchList", 1, 0, 0)
        ' Every flag is sent as "1" or "0". For example, Sold True with NotClosed False gives
        ' field 2 = "1" and field 3 = "0".
        If Sold Then
            dms.data("PARS", 2, 0, 0) = "1"
        Else
            dms.data("PARS", 2, 0, 0) = "0"
        End If

        If NotClosed Then
            dms.data("PARS", 3, 0, 0) = "1"
        Else
            dms.data("PARS", 3, 0, 0) = "0"
        End If

        ' The salesman filter is left unset for general managers, and also when no number was
        ' given.
        If Not _GeneralManager AndAlso Not String.IsNullOrEmpty(SalesmanNo) Then
            dms.data("PARS", 4, 0, 0) = SalesmanNo
        End If

        ' Field 5 is "1" for either manager role.
        If _SalesManager Or _GeneralManager Then
            dms.data("PARS", 5, 0, 0) = "1"
        Else
            dms.data("PARS", 5, 0, 0) = "0"
        End If

        If Delivered = True Then
            dms.data("PARS", 6, 0, 0) = "1"
        Else
            dms.data("PARS", 6, 0, 0) = "0"
        End If

        If Scheduled = True Then
            dms.data("PARS", 7, 0, 0) = "1"
        Else
            dms.data("PARS", 7, 0, 0) = "0"
        End If

        If estDelivery = True Then
            dms.data("PARS", 8, 0, 0) = "1"
        Else
            dms.data("PARS", 8, 0, 0) = "0"
        End If

        If _VehicleAdmin Then
            dms.data("PARS", 9, 0, 0) = "1"
        Else
            dms.data("PARS", 9, 0, 0) = "0"
        End If

        ' The table is filled by the named stored call with the whole "PARS" record as its
        ' argument.
        Await DmsTable.PopulateCallAsync("WIN.GET.SALES.ORDERS", dms.record("PARS"), False)

    End Sub

End Class
