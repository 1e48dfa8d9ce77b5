Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen
Imports DorleVo
Imports JalriTo
Imports PrideRel
Imports DmsSalesOrder
Imports Microsoft.VisualBasic.FileIO
Imports Navigator.Core.Common.Helpers

''' <summary>
''' MDI workspace for vehicle administrators. Each report button creates a new child window and
''' stores it in a Shared field, so the field refers only to the latest window opened and earlier
''' ones stay open.
''' </summary>
Public Class FrmVehicleAdminToolkit
    Private Shared _frmStockList As QualaVel.StockList
    Private Shared _frmDebtorsList As QualaVel.frmDebtorsList
    Private Shared _frmorders As QualaVel.SalesOrderReport
    Private Shared _frmVehicleSearch As QualaVel.frmVehicleSearch
    Private Shared _frmVehiclesToOrder As QualaVel.frmVehiclesToOrderReport
    Private Shared _frmStockingFinanceReport As QualaVel.frmVehiclesStockingFinanceReport
    Private Shared _frmVehiclesCashFlowReport As QualaVel.frmVehiclesCashFlowReport
    Private Shared _frmVehiclesActionReport As QualaVel.frmVehiclesActionReport
    Private Shared _frmVehiclesDepositsReport As QualaVel.frmVehiclesDepositsReport
    Private Shared _frmVehiclePurchaseOrderAccept As QualaVel.frmVehiclePurchaseOrderAccept
    Private Shared _frmBatchInvoice As QualaVel.frmBatchInvoice
    Dim frmVehicleStatusDashboard As QualaVel.frmVehicleStatusDashboard

    ''' <summary>
    ''' The order book is disabled only when the DEALAPPROVALS licence is held and the user lacks
    ''' privilege 12001. The AutoTrader button starts disabled and is enabled only when the user has
    ''' privilege 12001 and the AUTOTRADER_STOCK_API licence is held.
    ''' </summary>
    Private Sub frmVehicleAdminToolkit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If CBool(dms.hasLicence("DEALAPPROVALS")) AndAlso Not dmsuser.HasPrivilege("12001") Then   'Order Buttons
            btnOrderBook.Enabled = False
        End If

        If dmsUser.HasPrivilege("12001") AndAlso CBool(dms.hasLicence("AUTOTRADER_STOCK_API")) Then
            BtnManageAutoTraderAdverts.Enabled = True
        End If

        ' Vehicle search is opened as the first child window.
        showVehicleSearch()
    End Sub
    Friend Sub DmsShowDialog()
        Me.ShowDialog()
    End Sub
    Private Sub AddNewVehicle()
        Using vehicleScreen As New QualaVel.Vehicle

            vehicleScreen.AddNewVehicle(Me)

        End Using
    End Sub

    Private Sub AddUsedVehicle()

        Using ItemScreen As New QualaVel.Vehicle
            ItemScreen.AddUsedVehicle(Me)
        End Using

    End Sub
    Private Sub showStockList()
        _frmStockList = New QualaVel.StockList With {.ListType = QualaVel.StockList.LstListType.Vehicle_Administrator}
        _frmStockList.MdiParent = Me
        _frmStockList.BringToFront()
        _frmStockList.Show()
    End Sub
    Private Sub ShowDebtorsList()
        _frmDebtorsList = New QualaVel.frmDebtorsList With {.MdiParent = Me}
        _frmDebtorsList.BringToFront()
        _frmDebtorsList.Show()
    End Sub
    Private Sub showOrderList()
        _frmorders = New QualaVel.SalesOrderReport() With {.MdiParent = Me, .VehicleAdmin = True}
        _frmorders.BringToFront()
        _frmorders.Show()
    End Sub


    Private Sub showVehicleSearch()
        _frmVehicleSearch = New QualaVel.frmVehicleSearch() With {.MdiParent = Me}
        _frmVehicleSearch.BringToFront()
        _frmVehicleSearch.Show()

    End Sub

    Private Sub showVehicleDashboard()
        frmVehicleStatusDashboard = New QualaVel.frmVehicleStatusDashboard With {.MdiParent = Me}
        frmVehicleStatusDashboard.BringToFront()
        frmVehicleStatusDashboard.Show()
    End Sub

    Private Sub showVehiclestoOrder()
        _frmVehiclesToOrder = New QualaVel.frmVehiclesToOrderReport() With {.MdiParent = Me}
        _frmVehiclesToOrder.BringToFront()
        _frmVehiclesToOrder.Show()

    End Sub

    Private Sub ShowAutoTraderAdvertManagerScreen()
        Dim screen = New QualaVel.FrmAutoTraderManageAdverts() With {.MdiParent = Me}
        screen.Show()
    End Sub


    Private Sub StockingFinanceReport()
        _frmStockingFinanceReport = New QualaVel.frmVehiclesStockingFinanceReport() With {.MdiParent = Me}
        _frmStockingFinanceReport.BringToFront()
        _frmStockingFinanceReport.Show()

    End Sub
    Private Sub CashFlowReport()
        _frmVehiclesCashFlowReport = New QualaVel.frmVehiclesCashFlowReport() With {.MdiParent = Me}
        _frmVehiclesCashFlowReport.BringToFront()
        _frmVehiclesCashFlowReport.Show()

    End Sub

    Private Sub ShowActionsReport()
        _frmVehiclesActionReport = New QualaVel.frmVehiclesActionReport() With {.MdiParent = Me}
        _frmVehiclesActionReport.BringToFront()
        _frmVehiclesActionReport.Show()

    End Sub

    Private Sub ShowDeposits()
        _frmVehiclesDepositsReport = New QualaVel.frmVehiclesDepositsReport() With {.MdiParent = Me}
        _frmVehiclesDepositsReport.BringToFront()
        _frmVehiclesDepositsReport.Show()

    End Sub


    Private Sub ShowPurchaseOrders()
        _frmVehiclePurchaseOrderAccept = New QualaVel.frmVehiclePurchaseOrderAccept() With {.MdiParent = Me}
        _frmVehiclePurchaseOrderAccept.BringToFront()
        _frmVehiclePurchaseOrderAccept.Show()

    End Sub

    Private Sub raiseSalesOrder()

        Using _frmNewOrder As New DmsSalesOrder.SalesOrder

            _frmNewOrder.Create()

        End Using 'dispose of form

    End Sub
    Private Sub viewCustomer()

        Using CustomerForm As New JalriTo.Customer

            CustomerForm.ViewCustomer()

        End Using 'Dispose of form

    End Sub

    Private Sub ShowQuotes()

        Using _approval As New DmsSalesOrder.Approval

            _approval.Display()

        End Using 'dispose of form
    End Sub
    Private Sub ShowBatchInvoice()
        _frmBatchInvoice = New QualaVel.frmBatchInvoice() With {.MdiParent = Me}
        _frmBatchInvoice.BringToFront()
        _frmBatchInvoice.Show()
    End Sub


    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub mnuChangeBranch_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ChangeBranch()

    End Sub
    ''' <summary>
    ''' A failed branch change is logged, and vehicle search is reopened either way.
    ''' </summary>
    Private Sub ChangeBranch()
        Try
            dmsUser.ChangeBranch()
            Me.PopulateStatusBar()
        Catch ex As Exception
            WriteDiagnostics("frmVehicleAdminToolkit_ChangeBranch - Error: " & ex.Message, Nothing)
        End Try

        showVehicleSearch()

    End Sub
    ''' <summary>
    ''' Users without privilege 290 get a message instead of the report.
    ''' </summary>
    Private Sub TillRec()
        If dmsuser?.HasPrivilege("290") = False Then
            clsDmsData.DmsMsgbox("You do not have the privileges for this report", MsgBoxStyle.OkOnly, Nothing)
            Exit Sub
        End If

        Using _TillRec As New GalnoTra.frmTillReconciliation(CStr(30))
            _TillRec.ShowDialog()
        End Using
    End Sub


    Private Sub btnAddNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddNew.ItemClick
        AddNewVehicle()

    End Sub
    Private Sub btnAddUsed_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddUsed.ItemClick
        AddUsedVehicle()
    End Sub
    Private Sub btnRaiseSalesOrder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRaiseSalesOrder.ItemClick
        raiseSalesOrder()
    End Sub
    Private Sub btnCustomer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCustomer.ItemClick
        viewCustomer()
    End Sub
    Private Sub btnSearch_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSearch.ItemClick
        showVehicleSearch()
    End Sub
    Private Sub btnStockList_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockList.ItemClick
        showStockList()
    End Sub
    Private Sub btnQuotations_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnQuotations.ItemClick
        ShowQuotes()
    End Sub
    Private Sub btnOrderBook_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOrderBook.ItemClick
        showOrderList()
    End Sub
    Private Sub btnDebtorsList_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDebtorsList.ItemClick
        ShowDebtorsList()
    End Sub
    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
    Private Sub btnTillRec_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTillRec.ItemClick
        TillRec()
    End Sub
    Private Sub btnChangeBranch_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnChangeBranch.ItemClick
        ChangeBranch()
    End Sub
    Private Sub btnVehiclesToOrder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVehiclesToOrder.ItemClick
        showVehiclestoOrder()
    End Sub
    Private Sub btnVehicleActionsReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVehicleActionsReport.ItemClick
        ShowActionsReport()
    End Sub
    Private Sub btnCashFlowReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCashFlowReport.ItemClick
        CashFlowReport()
    End Sub
    Private Sub btnStockingFinancePaymentReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockingFinancePaymentReport.ItemClick
        StockingFinanceReport()
    End Sub
    ''' <summary>
    ''' Staff and branch numbers are kept before logout so the login prompt is for the same user and
    ''' branch. The loop keeps prompting until Login returns True.
    ''' </summary>
    Private Sub btnLogout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLogout.ItemClick
        Try
            Dim sn As String = dmsuser.StaffNo
            Dim bn As String = dmsuser.BranchNo
            dmsuser.Logout(True, False)
            Do Until dmsuser.Login(sn, bn, True)
            Loop
            Me.PopulateStatusBar()
        Catch ex As Exception
            WriteDiagnostics("frmVehicleAdminToolkit_btnLogout_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opened as a separate top-level window, not as an MDI child.
    ''' </summary>
    Private Sub btnAuctionSystem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuctionSystem.ItemClick
        Dim ItemScreen As New QualaVel.frmAuctionSystem
        ItemScreen.Show()

    End Sub

    Private Sub btnVehiclePurchaseOrders_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVehiclePurchaseOrders.ItemClick
        ShowPurchaseOrders()

    End Sub

    Private Sub bbtnDOCSettings_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnDOCSettings.ItemClick
        MakeDOCSettingsFile()
    End Sub
    Private Sub btnBatchInvoice_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBatchInvoice.ItemClick
        ShowBatchInvoice()
    End Sub

    ''' <summary>
    ''' Asks the host to generate the document service settings for the current branch. Reply
    ''' attribute 1 is "1" on success, and attribute 2 then holds the settings value; otherwise
    ''' attribute 2 holds the error text.
    ''' </summary>
    Private Sub MakeDOCSettingsFile()
        Dim fRetValue As String = "" 'Return value from MessageBox.Show
        Dim sMsg As String 'Message to be displayed
        Dim sTitle As String 'Message Box title

        'saving doc.txt to the installation folder under Program Files
        Dim DefaultFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & "\DMS\DMS Navigator\"
        Dim sDocFileName As String
        Dim NPFFileTextName As String

        Try
            dms.CreateRecordOnly("docargs")
            dms.CreateRecordOnly("docres")

            dms.set_data("docargs", 1, 0, 0, dmsuser.BranchNo)

            dms.set_record("docres", dms.CallProg("WIN.APIKEY.SETTINGS.GEN", dms.get_record("docargs")))

            If dms.get_data("docres", 1, 0, 0) = "1" Then
                ' The saved line is value and branch joined by a comma, e.g. "ABC" for branch 2
                ' gives "ABC,2".
                sDocFileName = dms.get_data("docres", 2, 0, 0) & "," & dmsuser.BranchNo

                ' When doc.npf is present, the text is appended to doc.txt as a new line.
                ' Otherwise doc.txt is overwritten with a single line.
                If System.IO.File.Exists(DefaultFolder & "doc.npf") Then
                    Dim sw As StreamWriter = System.IO.File.AppendText(DefaultFolder & "doc.txt")
                    sw.WriteLine(sDocFileName)
                    sw.Flush()
                    sw.Close()
                Else
                    Dim textWriter As System.IO.StreamWriter = New System.IO.StreamWriter(DefaultFolder & "doc.txt")
                    textWriter.WriteLine(sDocFileName)

                    textWriter.Close()
                End If

            Else
                clsDmsData.DmsMsgbox("Error generating API settings for DOC: " & dms.get_data("docres", 2, 0, 0), MsgBoxStyle.Exclamation,
                                                                        "API Settings")
            End If

        Catch ex As Exception
            ' The exception message is logged and shown to the user.
            WriteDiagnostics("Error getting DOC settings data: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("Error generating API settings for DOC: " & ex.Message, MsgBoxStyle.Exclamation, "API Settings")


        End Try

    End Sub


    ''' <summary>
    ''' Builds the import record. Attribute 1 is the staff number, and each CSV line becomes one
    ''' attribute from 2 onward with one value per field. For example, a first line "AB12,Red" gives
    ''' attribute 2 values "AB12" and "Red".
    ''' </summary>
    Private Function CreateVehicleImportRecordFromCsv(fileName As String) As DynamicArray
        dms.CreateRecordOnly("csvFile")
        dms.set_data("csvFile", 1, 0, 0, dmsuser.StaffNo)

        Using reader = New TextFieldParser(fileName)
            reader.TextFieldType = FieldType.Delimited
            reader.SetDelimiters(",")

            Dim i As Integer = 2

            While Not reader.EndOfData
                Dim value As String
                Dim k As Integer = 1

                Try
                    For Each value In reader.ReadFields()

                        dms.set_data("csvFile", i, k, 0, value)
                        k += 1
                    Next
                    i = i + 1
                Catch exception As MalformedLineException
                    clsDmsData.DmsMsgbox("Line " & exception.Message & "is not valid and will be skipped.", MsgBoxStyle.OkOnly, Nothing)
                    dms.set_data("csvFile", i, 0, 0, String.Empty)
                End Try
            End While
        End Using

        Return dms.get_record("csvFile")
    End Function

    Private Sub DisplayImportResult()
        ' Attribute 1 of the reply is shown as is.
        XtraMessageBox.Show($"{dms.get_data("importResult", 1, 0, 0)}", "Import Started", MessageBoxButtons.OK)
    End Sub

    ''' <summary>
    ''' The reply holds one value per vehicle in attributes 2 to 5: success flag, stock number,
    ''' registration and error text. The count comes from attribute 2. Only "0" means failure; any
    ''' other flag is taken as success.
    ''' </summary>
    Private Function BuildVehicleThatFailedToImport(failedVehiclesRecord As DynamicArray) As List(Of QualaVel.VehicleImportServiceResult)
        dms.CreateRecordOnly("failedVehiclesRecord")
        dms.set_record("failedVehiclesRecord", failedVehiclesRecord)

        Dim failedVehicles As New List(Of QualaVel.VehicleImportServiceResult)
        Dim vehicleCount As Integer = dms.get_Dcount("failedVehiclesRecord", 2, 0)

        For i As Integer = 1 To vehicleCount
            failedVehicles.Add(New QualaVel.VehicleImportServiceResult With
           {
                    .Successfull = IIf(dms.get_data("failedVehiclesRecord", 2, i, 0) = "0", False, True),
                    .StockNo = dms.get_data("failedVehiclesRecord", 3, i, 0),
                    .RegNo = dms.get_data("failedVehiclesRecord", 4, i, 0),
                    .ErrorMessage = dms.get_data("failedVehiclesRecord", 5, i, 0)
            })
        Next

        Return failedVehicles
    End Function

    Private Sub ViewVehicleThatFailedToImport(failedToImportVehicles As IList(Of QualaVel.VehicleImportServiceResult))
        Using invoiceLinesReport = New QualaVel.FrmFailedReport(failedToImportVehicles)
            invoiceLinesReport.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Uploads stock photos, resumably. The pending list lives in the PARAMETERS record keyed by
    ''' staff number and name with spaces removed, e.g. staff 12 "Jo Smith" gives "12.JoSmith".
    ''' Attribute 1 value 1 holds the count of files still to upload, and attributes 2 onward hold
    ''' one file path each.
    ''' </summary>
    Private Sub PSUploading_ItemClick(
        ByVal sender As Object,
        ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles PSUploading.ItemClick
        Dim OneFD As New OpenFileDialog
        Dim userId As String = String.Concat(dmsuser.StaffNo, ".", dmsuser.StaffName.Replace(" ", ""))
        Dim okPressed As Boolean
        Dim openFDImages As String()

        dms.createrecord("files", "PARAMETERS", userId, clsDmsData.ReadAction.UpdateAction)
        ' An empty count means nothing is pending, so new files are picked. When files are
        ' pending, Yes resumes them and No picks new files, which replace the old list.
        If dms.get_data("files", 1, 1, 0) = "" Then
            okPressed = False
            With OneFD
                .Reset()
                .Filter = "JPEG|*.jpg"
                .Multiselect = True
                .Title = "Uploading Photos"
                .ShowHelp = True
                If .ShowDialog() <> DialogResult.OK Then
                    OneFD.Dispose()
                    dms.ReleaseRecord("files")
                    Return
                End If

            End With
        Else
            If clsDmsData.DmsMsgbox("There is a files which are waiting for upload. Do you want to continue?",
                                                           MsgBoxStyle.YesNo, "Add Images") = MsgBoxResult.Yes Then
                okPressed = True
            Else
                okPressed = False
                With OneFD
                    .Reset()
                    .Filter = "JPEG|*.jpg"
                    .Multiselect = True
                    .Title = "Uploading Photos"
                    .ShowHelp = True
                    If .ShowDialog() <> DialogResult.OK Then
                        OneFD.Dispose()
                        dms.ReleaseRecord("files")
                        Return
                    End If

                End With
            End If

        End If
        OneFD.Dispose()
        Try
            Dim branch As String
            Dim stPosition As Integer
            Dim i As Integer
            Dim numberCars As Integer
            Dim Numfiles As Integer
            Dim cars(0) As String
            Dim fileIndex As Integer

            Dim fileParts() As String
            Dim vehRecord As String
            Dim k As Integer
            Dim vehicleExist, imagesExist As Boolean
            Dim statusRecord As Integer
            Dim Counter As Integer

            Dim PicData As Double

            Dim fileToUpload As String
            Dim fileName As String
            Dim bfile() As Byte

            ''create a status record
            dms.createrecord("status", "PROFILE.TABLES", "VEHICLE.PREP.PIC.STATUS")

            dms.createrecord("bra", "PARAMETERS", "BRANCHES.ALL")

            numberCars = CInt(dms.get_data("bra", 1, 0, 0))

            ' Rebuilds the path array from attributes 2..Numfiles, growing it by one slot per
            ' entry except the last. For example, Numfiles 4 gives three paths.
            If okPressed = True Then ''There is existing files
                stPosition = CInt(dms.get_data("files", 1, 1, 0))
                Numfiles = dms.get_Dcount("files", 0, 0)
                For i = 2 To Numfiles
                    cars(i - 2) = dms.get_data("files", i, 0, 0)
                    If Numfiles <> i Then ReDim Preserve cars(0 To cars.Length)
                Next

            Else ''new files
                ' The new list is written to the record before any upload starts, so an
                ' interrupted run can be resumed on the next click.
                stPosition = OneFD.FileNames.Count
                dms.set_data("files", 1, 1, 0, OneFD.FileNames.Count)
                cars = OneFD.FileNames
                Dim y As Integer
                For y = 2 To stPosition + 1
                    dms.set_data("files", y, 0, 0, cars(y - 2))
                Next
                dms.WriteRecord("files")

            End If

            i = 0
            SplashScreenManager.ShowForm(Me, GetType(DorleVo.DmsProgressControl), True, True, False)
            SplashScreenManager.Default.SendCommand(DorleVo.DmsProgressControl.SplashScreenCommand.UpdateMaxValue, stPosition)

            ' Sorting puts files for the same stock number next to each other. The vehicle lookup
            ' and status update run only when the stock number changes from the previous file.
            Array.Sort(cars)
            ''variable for checking is the car exist or no
            Dim carNumberPrevios As Integer = 0
            Dim readOK As Boolean = False
            For Each ApFile As String In cars

                ''One existing file
                i = i + 1
                SplashScreenManager.Default.SendCommand(DorleVo.DmsProgressControl.SplashScreenCommand.UpdatePosition, i)

                fileName = System.IO.Path.GetFileName(ApFile)
                ' File names are expected as stock_status_sequence, e.g. 2102_01_0000000001. Part
                ' 0 must convert with CInt and part 2 must exist, otherwise the exception ends the
                ' whole run in the Catch below.
                fileParts = System.IO.Path.GetFileNameWithoutExtension(ApFile).Split("_"c)
                statusRecord = -1
                vehRecord = fileParts(2)

                ''Update the picture status and number of pictures in the database, delete the files records
                dms.set_data("files", 1, 1, 0, CStr(CDbl(dms.get_data("files", 1, 1, 0)) - 1))
                For fileAttr As Integer = 2 To dms.get_Dcount("files", 0, 0)
                    If dms.get_data("files", fileAttr, 0, 0) = ApFile Then
                        dms.Delete("files", fileAttr, 0, 0)
                        Exit For
                    End If
                Next
                dms.WriteRecord("files")

                ''Chek the posibbilities to uploading
                If carNumberPrevios = CInt(fileParts(0)) Then
                Else

                    ''Find the branch of current car
                    Dim branchSort As Integer
                    Dim stockType As String

                    carNumberPrevios = CInt(fileParts(0))
                    readOK = False
                    ''Read the vehicle records and check if it is exists
                    For k = 1 To numberCars

                        dms.createrecord("Veh", "VEHICLES.DATA", fileParts(0) & "." & k, clsDmsData.ReadAction.UpdateAction)

                        If dms.get_data("Veh", 1, 0, 0) <> "" Then
                            readOK = True
                            Exit For
                        End If

                    Next
                    ' Any answer other than No skips this file. Later files with the same stock
                    ' number are skipped without asking again, because the previous stock number
                    ' is already set and readOK stays False. No aborts the run and clears the
                    ' pending list.
                    If readOK = False Then
                        ''Car is not in database
                        If clsDmsData.DmsMsgbox("The file " & fileName & " don't have adekvat stock number. This stock number will not be upload. Do you want to continue?",
                                                          MsgBoxStyle.YesNo, "Add Images") <> MsgBoxResult.No Then
                            Continue For
                        Else
                            SplashScreenManager.CloseForm(False)
                            dms.ClearFile("files")
                            dms.set_data("files", 1, 1, 0, "")

                            dms.WriteRecord("files")
                            Return
                        End If
                    End If
                    statusRecord = -1


                    For y As Integer = 1 To dms.get_Dcount("status", 1, 0)

                        If dms.get_data("status", 2, y, 0) = fileParts(1) Then

                            ' The stored status is the zero-based position of the matching code in
                            ' attribute 2 of the status table. For example, a match at value 3
                            ' stores 2.
                            statusRecord = y - 1
                        End If
                    Next
                    If statusRecord = -1 Then

                        If clsDmsData.DmsMsgbox("The file " & fileName & " don't have adekvat name. Image status will not be set. Do you want to continue?",
                                                          MsgBoxStyle.YesNo, "Add Images") = MsgBoxResult.No Then
                            SplashScreenManager.CloseForm(False)
                            dms.ClearFile("files")
                            dms.set_data("files", 1, 1, 0, "")

                            dms.WriteRecord("files")
                            Return
                        Else
                            ' Attribute 4 value 15 holds the picture status in subvalue 1 and the
                            ' date it was set in subvalue 2.
                            dms.set_data("Veh", 4, 15, 1, 1)
                            dms.set_dataDate("Veh", 4, 15, 2, Today)
                            dms.WriteRecord("Veh")
                        End If
                    Else
                        dms.set_data("Veh", 4, 15, 1, statusRecord)
                        dms.set_dataDate("Veh", 4, 15, 2, Today)
                        dms.WriteRecord("Veh")
                    End If

                End If
                ''Read the one pinture and wright in the database
                If readOK Then
                    ' The status part is dropped from the stored name, so all pictures of a
                    ' vehicle share the stock_sequence form on the server.
                    fileName = fileParts(0) & "_" & fileParts(2) & ".jpg" ''Rename the file from 2102_01_0000000001.jpg to 2102_0000000001.jpg
                    Dim bfile2 As MemoryStream = New MemoryStream

                    Dim fsr As System.IO.FileStream = System.IO.File.Open(ApFile,
                                                                          System.IO.FileMode.Open, System.IO.FileAccess.Read)
                    ReDim bfile(CInt(fsr.Length - 1))

                    ''read from the file to the buffer
                    fsr.Read(bfile, 0, CInt(fsr.Length))
                    ''close the file
                    fsr.Close()
                    dms.WriteFile(Path.Combine(FolderHelper.ServerImagesDirectory, fileName), bfile)
                    Dim bImage() As Byte = dms.ReadFile(Path.Combine(FolderHelper.ServerImagesDirectory, fileName))
                    bfile2.Write(bImage, 0, CInt(bImage.GetLongLength(0)))
                    bfile2.Dispose()

                End If ''if is readOK
            Next
            ' The pending list is cleared only after every file has been processed.
            SplashScreenManager.CloseForm(False)
            clsDmsData.DmsMsgbox("The import image files is done.", MsgBoxStyle.OkOnly, "Add Images")
            ''Clear the files record
            SplashScreenManager.CloseForm(False)
            dms.ClearFile("files")
            dms.set_data("files", 1, 1, 0, "")
            dms.WriteRecord("files")
        Catch ex As Exception
            ' Any failure closes the progress form without a message. The pending list is left as
            ' it was, so the remaining files are offered again on the next click.
            SplashScreenManager.CloseForm(False)
        End Try

    End Sub

    Private Sub BtnManageAutoTraderAdverts_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnManageAutoTraderAdverts.ItemClick
        ShowAutoTraderAdvertManagerScreen()
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try
            showVehicleDashboard()
        Catch ex As Exception
            WriteDiagnostics("frmVehicleAdminToolkit_showVehicleDashboard - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("Error opening the vehicle dashboard: " & ex.Message, MsgBoxStyle.Exclamation, "Vehicle Dashboard")
        End Try
    End Sub

    Private Sub btnImportInvoice_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportInvoice.ItemClick
        Dim importInvoicesFrm As New frmVehicleImportInvoices
        importInvoicesFrm.ShowDialog()

    End Sub

    Private Sub btnAccessoriesReport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAccessoriesReport.ItemClick
        Dim accessoryReportFrm As New QualaVel.frmViewVehicleUnregisteredAccessories(True)
        accessoryReportFrm.ShowDialog()
    End Sub

    Private frmAutotraderStock As frmAutoTraderStockList
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        ' This button is never visible per the designer, so this handler runs only if its
        ' visibility is changed.
        frmAutotraderStock = New frmAutoTraderStockList() With {.MdiParent = Me}
        frmAutotraderStock.BringToFront()
        frmAutotraderStock.Show()
    End Sub

    Private Sub btnReports_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnReports.ItemClick
        Dim dmsReports = New DorleVo.frmReporting("VEHICLE")
        dmsReports.ShowDialog()
    End Sub

    Private Sub BtnDepreciationImport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnDepreciationImport.ItemClick
        ImportDepreciation()
    End Sub


    Private Sub ImportDepreciation()
        ' Static keeps one form instance across calls. A form shown with ShowDialog is hidden
        ' rather than disposed when it closes, so the same instance can be shown again.
        Static frmImportDepr As frmDepreciationImport = New frmDepreciationImport
        frmImportDepr.ShowDialog()
    End Sub


    ''' <summary>
    ''' Both import buttons run the same CSV update.
    ''' </summary>
    Private Async Sub BarButtonItem1_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Await UpdateVehiclesFromCsv()
    End Sub

    Private Async Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Await UpdateVehiclesFromCsv()
    End Sub

    ''' <summary>
    ''' Uses the designer dialog and clears FileName each time, so the previous path is not offered
    ''' again.
    ''' </summary>
    Private Async Function UpdateVehiclesFromCsv() As Task
        Dim fileDialog As OpenFileDialog = OpenFileDialog1

        With fileDialog
            .Multiselect = False
            .Filter = "CSV files (*.csv)|*.csv"
            .ShowHelp = True
            .FileName = String.Empty
        End With

        Dim result As DialogResult = fileDialog.ShowDialog()

        If result = DialogResult.OK Then
            dms.CreateRecordOnly("importResult")

            SplashScreenManager.ShowForm(Me, GetType(DorleVo.DmsProgressControl), True, True, False)
            ' The CSV is parsed on the UI thread before the host call starts. Only the call itself
            ' is awaited, with the progress form shown meanwhile.
            Try
                dms.set_record("importResult", Await dms.CallProgAsync("WIN.VEHICLE.UPDATE.STOCK.FROM.CSV.PHANTOM", CreateVehicleImportRecordFromCsv(OpenFileDialog1.FileName)))

                SplashScreenManager.CloseForm(False)
                DisplayImportResult()
            Catch ex As Exception
                SplashScreenManager.CloseForm(False)
                WriteDiagnostics("frmVehicleAdminToolkit_UpdateVehiclesFromCsv - Error: " & ex.Message, Nothing)
                clsDmsData.DmsMsgbox("Error updating vehicles from CSV: " & ex.Message, MsgBoxStyle.Exclamation, "Import")
            End Try
        End If
    End Function
End Class
