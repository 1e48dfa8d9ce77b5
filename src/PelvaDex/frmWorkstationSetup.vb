' Lets the user view and change this workstation's printers, update server, barcode model,
' card-terminal settings and scanning-utility link, and saves them to PersistentSettings. The
' constructor calls populateData, which copies the stored settings into the in-memory "Printers"
' and card-terminal records and fetches the "scan" record for this machine. The Load handler then
' runs and fills the terminal list when the licence allows it. The chooser buttons, the grid and
' the folder pickers only change those records. btnSave_Click copies them back into the settings,
' sends the scan values back to the server and closes the form.
Imports DorleVo
Public Class frmWorkstationSetup

    ''' <summary>
    ''' Each value is also the field number in the "Printers" record that holds that printer. Fields
    ''' 5 and 7 are not printers: they hold the update server and the barcode model, so the enum
    ''' skips them.
    ''' </summary>
    Private Enum WSPrinterType
        InvoicePrinter = 1
        JobCardPrinter = 2
        PortraitReportPrinter = 3
        LandscapeReportPrinter = 4
        BarCodePrinter = 6
        ReceiptPrinter = 8
    End Enum

    ''' <summary>
    ''' This is created with the form and read by populateData, the Load handler and btnSave_Click.
    ''' When its Settings is Nothing, populateData fills nothing and the machine-name label stays
    ''' unset.
    ''' </summary>
    Dim _settings As New PersistentSettings

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        populateData()
    End Sub

#Region "Populate Data"

    ''' <summary>
    ''' Fields are filled by position. For example, the barcode printer goes to field 6, which is
    ''' the value ChoosePrinter is passed for that button.
    ''' </summary>
    Private Sub populateData()
        If Not IsNothing(_settings.Settings) Then
            dms.data("Printers", 1, 0, 0) = _settings.Settings.InvoicePrinter
            dms.data("Printers", 2, 0, 0) = _settings.Settings.JobCardPrinter
            dms.data("Printers", 3, 0, 0) = _settings.Settings.PortraitReportPrinter
            dms.data("Printers", 4, 0, 0) = _settings.Settings.LandscapeReportPrinter
            dms.data("Printers", 5, 0, 0) = _settings.Settings.UpdateServer
            dms.data("Printers", 6, 0, 0) = _settings.Settings.BarCodePrinter
            dms.data("Printers", 7, 0, 0) = _settings.Settings.BarCodeModel
            dms.data("Printers", 8, 0, 0) = _settings.Settings.ReceiptPrinter

            ' Only the four report and document printers get the placeholder text. The barcode and
            ' receipt fields (6 and 8) stay blank when nothing is stored. btnSave_Click never
            ' stores the placeholder, so a slot left on it keeps its old saved value.
            For i = 1 To 4
                If (dms.data("Printers", i, 0, 0) = "") Then
                    dms.data("Printers", i, 0, 0) = "Windows Default Printer"
                End If
            Next

            Try
                dms.data("paymentSenseSettings", 1, 0, 0) = _settings.Settings.PaymentSenseTpi
                dms.data("paymentSenseSettings", 2, 0, 0) = _settings.Settings.PaymentSenseReportDirectory
            Catch
                'Do nothing as not set up
            End Try

            Try
                lblMachineName.Text = Environment.MachineName.ToUpper
                ' The argument record is cleared before field 1 is set, so no values from an
                ' earlier call are sent. The program's reply replaces the whole "scan" record.
                ' Field 3 of that record is later used as the scanner subfolder name.
                dms.CreateRecordOnly("scanargs")
                dms.record("scanargs").StringVal = String.Empty
                dms.data("scanargs", 1, 0, 0) = Environment.MachineName.ToUpper
                dms.CreateRecordOnly("scan")
                dms.record("scan") = dms.CallProg("WIN.ACCUSOFT.LICENCE", dms.record("scanargs"))
                ' Controls are refreshed only after every record has been filled. If the server
                ' call fails, the exception skips this refresh, and only the diagnostics log
                ' records the error.
                dms.RefreshControls()
            Catch ex As Exception
                WriteDiagnostics("frmWorkstationSetup_populateData - Error: " & ex.Message)
            End Try

        End If
    End Sub

#End Region

#Region "Methods"

    Private Sub NAR(ByVal o As Object)
        Try
            While (System.Runtime.InteropServices.Marshal.ReleaseComObject(o) > 0)
            End While
        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_NAR - Error: " & ex.Message)
        Finally
            o = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Opens the chooser already set to the slot's current value, then writes the returned
    ''' PrinterName back into the same slot. The Choose text is used only in the log line. For
    ''' example, PrinterNo 6 logs "Barcode Printer (6)". A number not listed stays "Undetermined".
    ''' </summary>
    Private Sub ChoosePrinter(ByVal PrinterNo As Integer)
        Try
            Dim Choose As String
            Dim printer As String

            Dim printerForm As frmChoosePrinter
            Choose = "Undetermined"
            Try
                Select Case PrinterNo
                    Case 1 : Choose = "Invoice Printer"
                    Case 2 : Choose = "Job Card Printer"
                    Case 3 : Choose = "Portrait Report Printer"
                    Case 4 : Choose = "Landscape Report Printer"
                    Case 6 : Choose = "Barcode Printer"
                    Case 8 : Choose = "Receipt Printer"
                End Select
            Catch

            End Try


            ' The chooser is shown modally, so the record is updated only after the dialog closes.
            ' The form is disposed here, after its PrinterName has been read.
            printerForm = New frmChoosePrinter(dms.data("Printers", PrinterNo, 0, 0))
            printerForm.ShowDialog()
            printer = printerForm.PrinterName
            dms.data("Printers", PrinterNo, 0, 0) = printer
            WriteDiagnostics("PelvaDex.frmWorkstationSetup.ChoosePrinter() - Selected Printer=" & printerForm.PrinterName & " For Printer Type: " & Choose & " (" & PrinterNo & ")")
            printerForm.Dispose()
            printerForm = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_ChoosePrinter - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Looks for the scanning utility's link file in a subfolder of the temp scanner directory
    ''' named by "scan" field 3. A missing folder or missing file only shows a message and still
    ''' returns True. Only an exception returns False, and btnSave_Click takes False as the signal
    ''' to abort the save.
    ''' </summary>
    Private Function CheckScanProgram() As Boolean
        Dim Path2File As String = "Navigator Scanning Utility.appref-ms"
        Dim ProgramPath As String

        ' If field 3 is empty, the path is just the temp scanner directory. btnSave_Click only
        ' calls this method when field 3 is not empty.
        ProgramPath = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempScannerDirectory, dms.data("scan", 3, 0, 0))

        WriteDiagnostics("Checking Scan Program Directory: " & ProgramPath)
        Try
            If IO.Directory.Exists(ProgramPath) Then
                If IO.File.Exists(Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(ProgramPath, Path2File)) Then
                    Return True
                Else
                    clsDmsData.DmsMsgbox("The application link file is not present, please use the 'Find Appref' button to copy this file to the correct location, or " &
                                         "alternatively you may allow the program to automatically download the file from the SOLRIFEN Ltd website", MsgBoxStyle.Information, "Scan Program Error")

                    Return True
                End If
            Else
                clsDmsData.DmsMsgbox("The application link file is not present, please use the 'Find Appref' button to copy this file to the correct location, or " &
                                         "alternatively you may allow the program to automatically download the file from the SOLRIFEN Ltd website", MsgBoxStyle.Information, "Scan Program Error")

                Return True
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_CheckScanProgram - Error: " & ex.Message)
            Return False
        End Try

    End Function

#End Region

#Region "Button Clicks"

    Private Sub btnUpdateBarCodePrinter_Click(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
                                               Handles btnUpdateBarCodePrinter.Click
        Try
            ChoosePrinter(WSPrinterType.BarCodePrinter)
        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_btnUpdateBarCodePrinter_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdateInvoicePrinter_Click(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles btnUpdateInvoicePrinter.Click

        Try
            ChoosePrinter(WSPrinterType.InvoicePrinter)
        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_btnUpdateInvoicePrinter_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdateJobCardPrinter_Click(ByVal sender As System.Object, _
                                                          ByVal e As System.EventArgs) _
                                                          Handles btnUpdateJobCardPrinter.Click
        ' This handler and the next two have no Try of their own. They rely on the Try inside
        ' ChoosePrinter.
        ChoosePrinter(WSPrinterType.JobCardPrinter)
    End Sub

    Private Sub btnUpdatePortraitReportPrinter_Click(ByVal sender As System.Object, _
                                                     ByVal e As System.EventArgs) _
                                                     Handles btnUpdatePortraitReportPrinter.Click
        ChoosePrinter(WSPrinterType.PortraitReportPrinter)
    End Sub

    Private Sub btnUpdateLanscapeReportPrinter_Click(ByVal sender As System.Object, _
                                                     ByVal e As System.EventArgs) _
                                                     Handles btnUpdateLanscapeReportPrinter.Click
        ChoosePrinter(WSPrinterType.LandscapeReportPrinter)
    End Sub


    Private Sub btnSave_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The scanner check runs only when the server returned a subfolder name. Otherwise the
            ' save goes straight to the printers.
            If dms.data("scan", 3, 0, 0) <> "" Then
                WriteDiagnostics("PelvaDex.frmWorkstationSetup.btnSave_Click() - Checking Scanner Program...")

                If Not CheckScanProgram() Then
                    WriteDiagnostics(" -- Problem Checking Scanner Program, exiting save....")
                    Exit Sub
                End If
            End If

            ' Reading and logging the raw record is wrapped separately, so a failure here cannot
            ' stop the settings from being saved.
            Try
                Dim newPrinterValues As String = dms.record("Printers").StringVal
                WriteDiagnostics("PelvaDex.frmWorkstationSetup.btnSave_Click() - Saving Settings, New Printer Settings:")
                WriteDiagnostics(" -- " & newPrinterValues)
            Catch

            End Try
            'Was picking Windows Default Printer and causing acrobat prompt.
            If dms.data("Printers", 1, 0, 0) <> "Windows Default Printer" Then _settings.Settings.InvoicePrinter = dms.data("Printers", 1, 0, 0)
            If dms.data("Printers", 2, 0, 0) <> "Windows Default Printer" Then _settings.Settings.JobCardPrinter = dms.data("Printers", 2, 0, 0)
            If dms.data("Printers", 3, 0, 0) <> "Windows Default Printer" Then _settings.Settings.PortraitReportPrinter = dms.data("Printers", 3, 0, 0)
            If dms.data("Printers", 4, 0, 0) <> "Windows Default Printer" Then _settings.Settings.LandscapeReportPrinter = dms.data("Printers", 4, 0, 0)
            If dms.data("Printers", 6, 0, 0) <> "Windows Default Printer" Then _settings.Settings.BarCodePrinter = dms.data("Printers", 6, 0, 0)
            If dms.data("Printers", 8, 0, 0) <> "Windows Default Printer" Then _settings.Settings.ReceiptPrinter = dms.data("Printers", 8, 0, 0)

            ' Unlike the printers, these four values are always overwritten, so a blank field
            ' clears the stored setting.
            _settings.Settings.PaymentSenseTpi = dms.data("paymentSenseSettings", 1, 0, 0)
            _settings.Settings.PaymentSenseReportDirectory = dms.data("paymentSenseSettings", 2, 0, 0)

            _settings.Settings.BarCodeModel = dms.data("Printers", 7, 0, 0)
            _settings.Settings.UpdateServer = dms.data("Printers", 5, 0, 0)
            _settings.Settings.EdyenTerminal = TerminalList.Text
            ' Everything above only changes the in-memory settings object. Nothing is stored until
            ' this call.
            _settings.saveSettings()

            ' The argument record is rebuilt from the current scan values, fields 2 and 3, and
            ' sent back to the same program that populateData called. The form closes only after
            ' that call returns; any exception before this point leaves the form open.
            dms.data("scanargs", 1, 0, 0) = Environment.MachineName.ToUpper
            dms.data("scanargs", 2, 0, 0) = dms.data("scan", 2, 0, 0)
            dms.data("scanargs", 3, 0, 0) = dms.data("scan", 3, 0, 0)

            dms.record("scan") = dms.CallProg("WIN.ACCUSOFT.LICENCE", dms.record("scanargs"))
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_btnSave_Click - Error: " & ex.Message)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' The button text works as a two-state switch. On the "Install" state it downloads the
    ''' installer to a per-user folder on the system drive and starts it. On any other text it opens
    ''' the add-in deployment address through the shell.
    ''' </summary>
    Private Sub solrifenBtnAddinUpd_Click(sender As System.Object, e As System.EventArgs) Handles solrifenBtnAddinUpd.Click
        Try
            If solrifenBtnAddinUpd.Text = "Install" Then


                Dim fileName As String = "http://addins.example/setup.exe"

                Dim client As New System.Net.WebClient
                Dim installFilePath As String = System.Environment.GetEnvironmentVariable("SystemDrive") & "\solrifen\" & System.Environment.UserName & "\setup.exe"
                Try
                    Dim Download As New Uri(fileName)
                    ' The text changes before the download is tried. So even a failed download
                    ' makes the next click take the update branch.
                    solrifenBtnAddinUpd.Text = "Check for Updates"
                    client.DownloadFile(Download.ToString, installFilePath)
                    Process.Start(installFilePath)
                Catch ex As System.Net.WebException
                    clsDmsData.DmsMsgbox("Error downloading installation files: " & ex.Message, MsgBoxStyle.Critical, "Download Error!")
                Catch ex As Exception
                    clsDmsData.DmsMsgbox("Error installing Office Tools: " & ex.Message, MsgBoxStyle.Critical, "Office Tools Error!")
                End Try
            Else
                Process.Start("http://addins.example/NavigatorExcel2007.vsto")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_solrifenBtnAddinUpd_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the file the user picks into the scanner subfolder, under the exact link-file name
    ''' that CheckScanProgram looks for. The folder is created first if needed, and an existing link
    ''' file is overwritten.
    ''' </summary>
    Private Sub SolrifenButton1_Click(sender As System.Object, e As System.EventArgs) Handles SolrifenButton1.Click
        Try
            If ofdFindAppref.ShowDialog() = Windows.Forms.DialogResult.OK Then

                WriteDiagnostics("File Selected: " & ofdFindAppref.FileName)
                If Not IO.Directory.Exists(Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempScannerDirectory, dms.data("scan", 3, 0, 0))) Then
                    IO.Directory.CreateDirectory(Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempScannerDirectory, dms.data("scan", 3, 0, 0)))
                End If
                Dim AppRefFile As String = ofdFindAppref.FileName()
                Dim ProgramPath As String


                ProgramPath = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempScannerDirectory, dms.data("scan", 3, 0, 0))

                WriteDiagnostics("Copying " & AppRefFile & " to " & ProgramPath)

                IO.File.Copy(AppRefFile, Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(ProgramPath, "Navigator Scanning Utility.appref-ms"), True)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_SolrifenButton1_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnUpdateReceiptPrinter_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdateReceiptPrinter.Click
        Try
            ChoosePrinter(WSPrinterType.ReceiptPrinter)
        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_btnUpdateBarCodePrinter_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the constructor has already called populateData. Each licence check only enables
    ''' its tab; nothing here disables a tab.
    ''' </summary>
    Private Sub frmWorkstationSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try


            If dms.hasLicence("PAYMENTSENSE") Then
                tbpPs.Enabled = True
            End If
            If dms.hasLicence("adyen") Then
                Adyen.Enabled = True
                dms.CreateRecordOnly("brTmp")
                dms.data("brTmp", 1, 0, 0) = dmsuser.BranchNo
                dms.CreateRecordOnly("ADYEN")
                ' The branch number is passed in a temporary one-field record. The reply holds one
                ' terminal per field, counted by Dcount. For example, a count of 3 adds fields 1
                ' to 3 in order.
                dms.record("ADYEN") = dms.CallProg("WIN.ADYEN.GET.TERMINALS", dms.record("brTmp"))
                Dim terminals = dms.Dcount("ADYEN", 0, 0)
                For i = 1 To terminals
                    TerminalList.Items.Add(dms.data("ADYEN", i, 0, 0))
                Next
                ' The saved terminal is restored as text, so it shows even if it is not in the
                ' returned list.
                TerminalList.Text = _settings.Settings.EdyenTerminal
            End If

        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_Load - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' A negative row number, which means no row is selected, is ignored. Otherwise the first
    ''' column of the chosen row becomes the card-terminal id in field 1.
    ''' </summary>
    Private Sub rptSelectTpi_RowSelected(RowNo As Integer) Handles rptSelectTpi.RowSelected
        Try
            If RowNo >= 0 Then
                dms.data("paymentSenseSettings", 1, 0, 0) = rptSelectTpi.Item(RowNo, 0)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_rptSelectTpi_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' GetTerminalList is Async Sub and returns at its first Await. So this Try only catches errors
    ''' raised before that point, and later failures are handled inside GetTerminalList.
    ''' </summary>
    Private Sub btnChangePSTpi_Click(sender As System.Object, e As System.EventArgs) Handles btnChangePSTpi.Click
        Try
            GetTerminalList()
        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_GetTerminalList() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClearPSTpi_Click(sender As System.Object, e As System.EventArgs) Handles btnClearPSTpi.Click
        Try
            dms.data("paymentSenseSettings", 1, 0, 0) = ""
        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_btnClear_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPSSelectDirectory_Click(sender As System.Object, e As System.EventArgs) Handles btnPSSelectDirectory.Click
        Try
            Dim fbd As New FolderBrowserDialog
            If fbd.ShowDialog() = DialogResult.OK Then
                dms.data("paymentSenseSettings", 2, 0, 0) = fbd.SelectedPath()
            End If


        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_btnSelectDirectory_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdyenClear_Click(sender As Object, e As EventArgs) Handles btnAdyenClear.Click
        ' Clears the selection only. btnSave_Click then stores the blank text as the terminal.
        TerminalList.Text = Nothing
    End Sub

    ''' <summary>
    ''' The awaited result is read by position: element 0 is a success flag and element 1 is the
    ''' grid's data source, whose "Data" member is shown. When the flag is false, the grid is left
    ''' as it was.
    ''' </summary>
    Private Async Sub GetTerminalList()
        Try
            Dim inputArgs = Await New DorleVo.DmsPaymentSense(dmsuser.BranchNo).ListCreditCardTerminals()
            If inputArgs(0) Then
                With rptSelectTpi
                    .DataSource = inputArgs(1)
                    .DataMember = "Data"
                    .AutoWidthColumn()
                    .Visible = True
                End With


            End If
        Catch ex As Exception
            WriteDiagnostics("frmWorkstationSetup_btnSelect_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
