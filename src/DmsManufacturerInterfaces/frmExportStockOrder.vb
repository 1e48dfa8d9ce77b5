' A stock order export form. It lists the manufacturer interfaces the user is licensed for and
' sends the chosen stock order through the matching brand routine. Each routine puts the order
' reference and branch number in a "tmp" record and passes it to a named server program through
' dms.CallProg. Depending on the brand, the result is written to a folder the user picks, written
' to the temp documents folder, or only reported in a message. _stockOrderRef is set once in the
' constructor. _currentRow records the clicked row so the Export button can act on it later.
Imports System.IO
Imports DevExpress.XtraEditors
Imports TalvoTia
Imports DorleVo
Imports Navigator.Core.Common.Helpers.FolderHelper

Friend Class frmExportStockOrder
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Zero until a row is clicked, and BtnExport_Click reads zero as "nothing selected".
    ''' </summary>
    Private _currentRow As Integer
    ''' <summary>
    ''' Sent as field 1 of the "tmp" record to every server export program.
    ''' </summary>
    Private _stockOrderRef As String

    Public Sub New(StockOrderRef As String)
        MyBase.New
        InitializeComponent()

        _stockOrderRef = StockOrderRef
    End Sub

    Private Sub FrmExportStockOrder_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadTable()
    End Sub

    ''' <summary>
    ''' Builds a two-column grid with one row per licensed interface. Hidden column 1 holds the key
    ''' that ExportRow matches on, and column 2 shows the label. Any error is only written to
    ''' diagnostics, so the grid may end up partly filled.
    ''' </summary>
    Private Sub LoadTable()
        Try
            With exportStockOrderTable
                .Cols = 2
                ' Column 1 is given zero width so only the label shows. ExportRow still reads the
                ' key from this column, so the key can differ from the displayed label.
                .ColWidth(1) = 0
                .ColWidth(2) = 200
                .ColHeaderDesc(2) = "Franchise Interface"

                If dmsuser.HasLicence("Mitsubishi") Then
                    exportStockOrderTable.AddRow(New String() {"Mitsubishi", "Mitsubishi"}, False, False)
                End If

                If dmsuser.HasLicence("Renault") Then
                    exportStockOrderTable.AddRow(New String() {"Renault", "Renault"}, False, False)
                End If

                ' One shared row is added if the user holds either licence. Both brands then go
                ' through ExportSkoda.
                If dmsuser.HasLicence("Seat") Or dmsuser.HasLicence("Skoda") Then
                    exportStockOrderTable.AddRow(New String() {"Seat/Skoda", "Seat/Skoda"}, False, False)
                End If

                If dmsuser.HasLicence("Man") Then
                    exportStockOrderTable.AddRow(New String() {"Man", "Man"}, False, False)
                End If

                ' A single Kia licence adds two rows. ExportRow sends them to ExportKia(0) and
                ' ExportKia(1).
                If dmsuser.HasLicence("Kia") Then
                    exportStockOrderTable.AddRow(New String() {"Kia/Hyundai Standard", "Kia/Hyundai Standard"}, False, False)
                    exportStockOrderTable.AddRow(New String() {"Kia/Hyundai Warranty", "Kia/Hyundai Warranty"}, False, False)
                End If

                If dmsuser.HasLicence("Fiat") Then
                    exportStockOrderTable.AddRow(New String() {"FIAT", "FIAT"}, False, False)
                End If

                If dmsuser.HasLicence("PSA") Then
                    exportStockOrderTable.AddRow(New String() {"Stellantis Distrigo", "Stellantis Distrigo"}, False, False)
                End If

                If dmsuser.HasLicence("Volkswagen") Then
                    exportStockOrderTable.AddRow(New String() {"Volkswagen Group", "Volkswagen Group"}, False, False)
                End If

                If dmsuser.HasLicence("Nissan") Then
                    exportStockOrderTable.AddRow(New String() {"Nissan", "Nissan"}, False, False)
                End If

                If dmsuser.HasLicence("Ford") Then
                    exportStockOrderTable.AddRow(New String() {"Ford", "Ford"}, False, False)
                End If
            End With
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_frmExportStockOrder_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Selecting a row exports it at once, unlike RowClick, which only remembers the row for the
    ''' Export button.
    ''' </summary>
    Private Sub ExportStockOrderTable_RowSelected(RowNo As Integer) Handles exportStockOrderTable.RowSelected
        Try
            ExportRow(RowNo)
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_exportStockOrderTable_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ExportStockOrderTable_RowClick(rowNo As Integer) Handles exportStockOrderTable.RowClick
        Try
            _currentRow = rowNo
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_exportStockOrderTable_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Try
            ' Stops the Export button from acting before any row has been clicked.
            If _currentRow = 0 Then
                Return
            End If

            ExportRow(_currentRow)
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_btnExport_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ExportRow(rowNo As Integer)
        Try
            ' The value comes from hidden column 1 and must match a Case label exactly. A key with
            ' no matching Case does nothing and leaves the form open.
            Dim brand As String = exportStockOrderTable.Data(rowNo, 1, 1)

            Select Case brand
                Case "Mitsubishi"
                    ExportMitsubishi()
                Case "Renault"
                    ExportRenault()
                Case "Seat/Skoda"
                    ExportSkoda()
                Case "Man"
                    ExportMan()
                Case "Kia/Hyundai Standard"
                    ExportKia(0)
                Case "Kia/Hyundai Warranty"
                    ExportKia(1)
                Case "FIAT"
                    ExportFiat()
                Case "Stellantis Distrigo"
                    ExportPSA()
                Case "Volkswagen Group"
                    ExportVolkswagen()
                Case "Nissan"
                    ExportNissan()
                Case "Ford"
                    ExportFord()
            End Select
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_ExportRow - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Field 2 of "tmp" carries the branch number. The server result goes into "DataFile", which
    ''' SaveAndSelectFilepath then writes out. The form closes even if the user cancels the folder
    ''' dialog.
    ''' </summary>
    Private Sub ExportSkoda()
        Try
            dms.PleaseWait("Exporting Skoda Stock Order")
            dms.CreateRecordOnly("DataFile")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _stockOrderRef
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
            dms.Record("DataFile") = dms.CallProg("WIN.PARTS.STOCK.ORDER.EXPORT.SKODA", dms.Record("tmp"))

            ' "Seat/Skoda" is not a Kia key, so the file is named StockOrder.csv and the message
            ' reads "Seat/Skoda Stock Order exported as ...".
            SaveAndSelectFilepath("Seat/Skoda")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_exportSkoda - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Stock order export failed: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the folder-picker exports, this one always writes to StockOrder.csv in the temp
    ''' documents folder, with no dialog.
    ''' </summary>
    Private Sub ExportPSA()
        Try
            dms.PleaseWait("Exporting Stellantis Distrigo Order")
            dms.CreateRecordOnly("DataFile")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _stockOrderRef
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
            dms.Record("DataFile") = dms.CallProg("WIN.PARTS.STOCK.ORDER.EXPORT.PSA", dms.Record("tmp"))

            Dim exportPath As String = CombinedPath(TempDocsDirectory, "StockOrder.csv")
            ' File.Delete does not raise an error when the file is missing, so a first run works.
            ' A fresh file is then created below.
            File.Delete(exportPath)
            Dim sampleFile As StreamWriter = File.CreateText(exportPath)
            ' Attribute marks become a bare carriage return here, whereas SaveAndSelectFilepath
            ' and ExportNissan use vbNewLine.
            sampleFile.Write(dms.Record("DataFile").StringVal.Replace(clsDmsData.AM, vbCr))
            sampleFile.Close()

            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Stellantis Distrigo Queued to Send", MsgBoxStyle.OkOnly, Nothing)

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_exportPSA - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Stock order export failed: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    Private Sub ExportVolkswagen()
        Try
            dms.PleaseWait("Exporting Volkswagen Group Order")
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("DataFile")
            dms.data("tmp", 1, 0, 0) = _stockOrderRef
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
            dms.Record("DataFile") = dms.CallProg("EXPORT.VW.STOCK.ORDER", dms.Record("tmp"))

            ' Passing "Volkswagen" instead of the row key "Volkswagen Group" only changes the
            ' message text. The file is still StockOrder.csv.
            SaveAndSelectFilepath("Volkswagen")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_exportVolkswagen - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Stock order export failed: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    Private Sub ExportKia(type As Integer)
        Try
            'type 0=standard, 1=warranty
            dms.PleaseWait("Exporting Kia/Hyundai Stock Order")
            dms.CreateRecordOnly("DataFile")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _stockOrderRef
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo

            If type = 0 Then
                dms.Record("DataFile") = dms.CallProg("WIN.PARTS.STOCK.ORDER.EXPORT.KIA", dms.Record("tmp"))
                ' The brand string decides the file name: StockOrder_S.csv here and
                ' StockOrder_W.csv for warranty.
                SaveAndSelectFilepath("Kia/Hyundai Standard")
            Else
                dms.Record("DataFile") = dms.CallProg("WIN.PARTS.STOCK.ORDER.EXPORT.KIA.WARRANTY", dms.Record("tmp"))
                SaveAndSelectFilepath("Kia/Hyundai Warranty")
            End If

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_exportKia - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Stock order export failed: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    Private Sub ExportFiat()
        Try
            dms.PleaseWait("Exporting Fiat Stock Order")
            dms.CreateRecordOnly("DataFile")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _stockOrderRef
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
            dms.Record("DataFile") = dms.CallProg("WIN.PARTS.STOCK.ORDER.EXPORT.FIAT", dms.Record("tmp"))

            ' "Fiat" is passed rather than the row key "FIAT", so the message reads "Fiat Stock
            ' Order exported as ...".
            SaveAndSelectFilepath("Fiat")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_exportFiat - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Stock order export failed: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' No file is written. The server program's reply in the "result" record decides success, and
    ''' the form stays open on failure so the user can retry.
    ''' </summary>
    Private Sub ExportMan()
        Try
            dms.PleaseWait("Exporting Man Stock Order")
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("result")
            dms.data("tmp", 1, 0, 0) = _stockOrderRef
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
            ' Field 1 of "result" is "1" on success. On failure, field 2 holds the text shown to
            ' the user.
            dms.Record("result") = dms.CallProg("WIN.PARTS.STOCK.ORDER.EXPORT.MAN", dms.Record("tmp"))

            ' The wait indicator is cleared before either message box so it doesn't stay up behind
            ' the dialog.
            dms.PleaseWaitClear()

            If dms.data("result", 1, 0, 0) = "1" Then
                XtraMessageBox.Show($"Stock order #{_stockOrderRef} added to the MAN automatic submission process.", "Spot on!", MessageBoxButtons.OK)
                Me.Close()
            Else
                XtraMessageBox.Show($"Something went wrong while adding stock order #{_stockOrderRef} to the MAN automatic submission process.{vbNewLine}{dms.data("result", 2, 0, 0)}", "On no!", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_exportMan - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Stock order export failed: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    Private Sub ExportMitsubishi()
        Try
            dms.PleaseWait("Exporting Mitsubishi Stock Order")
            dms.CreateRecordOnly("DataFile")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _stockOrderRef
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
            dms.Record("DataFile") = dms.CallProg("WIN.PARTS.STOCK.ORDER.EXPORT.MITSUBISHI", dms.Record("tmp"))

            SaveAndSelectFilepath("Mitsubishi")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_exportMitsubishi - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Stock order export failed: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The server result is stored in "DataFile" but not written to disk or checked. The
    ''' confirmation appears whenever CallProg returns without throwing.
    ''' </summary>
    Private Sub ExportRenault()
        Try
            dms.PleaseWait("Exporting Renault Stock Order")
            dms.CreateRecordOnly("DataFile")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _stockOrderRef
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
            dms.Record("DataFile") = dms.CallProg("WIN.PARTS.STOCK.ORDER.EXPORT.RENAULT", dms.Record("tmp"))

            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Renault Stock Order Batch Created", MsgBoxStyle.OkOnly, Nothing)
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_exportRenault - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Stock order export failed: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    Private Sub ExportFord()
        Try
            dms.PleaseWait("Exporting Ford Stock Order")
            dms.CreateRecordOnly("DataFile")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _stockOrderRef
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
            dms.Record("DataFile") = dms.CallProg("WIN.PARTS.STOCK.ORDER.EXPORT.FORD", dms.Record("tmp"))

            dms.PleaseWaitClear()
            ' Field 1 of the reply is "1" on success. Any other value, including empty, is
            ' reported as not configured, and the form closes in both cases.
            If dms.data("DataFile", 1, 0, 0) = "1" Then
                clsDmsData.DmsMsgbox("Ford Stock Order added to Batch!", MsgBoxStyle.OkOnly, Nothing)
            Else
                clsDmsData.DmsMsgbox("Ford Stock Order export not configured!", MsgBoxStyle.OkOnly, Nothing)
            End If
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_exportFord - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Stock order export failed: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    Private Sub ExportNissan()
        Try
            dms.PleaseWait("Exporting Nissan Stock Order")
            dms.CreateRecordOnly("DataFile")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _stockOrderRef
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
            dms.Record("DataFile") = dms.CallProg("WIN.PARTS.STOCK.ORDER.EXPORT.NISSAN", dms.Record("tmp"))

            ' The file goes to a fixed temp documents path, and the full path is shown to the user
            ' afterwards.
            Dim exportPath As String = CombinedPath(TempDocsDirectory, "StockOrder.txt")
            If File.Exists(exportPath) Then
                File.Delete(exportPath)
            End If
            Dim objWriter As StreamWriter = File.CreateText(exportPath)
            Dim tempContent As String = dms.Record("DataFile").StringVal
            ' Attribute marks become line breaks and value marks become tabs. For example, a reply
            ' attribute holding the values P1 and 2 becomes the tab-separated line "P1<tab>2".
            tempContent = tempContent.Replace(clsDmsData.AM, vbNewLine)
            tempContent = tempContent.Replace(clsDmsData.VM, ControlChars.Tab)
            objWriter.Write(tempContent)

            ' The writer must be closed so the text is flushed before the user is told the file
            ' exists.
            objWriter.Close()
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox($"Nissan Stock Order exported as {exportPath}", MsgBoxStyle.OkOnly, Nothing)
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmExportStockOrder_exportNissan - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Stock order export failed: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    Private Sub TabControl1_Click(sender As Object, e As EventArgs) Handles TabControl1.Click

    End Sub

    ''' <summary>
    ''' Writes DataFile to a folder the user picks. It always clears the wait indicator, and
    ''' confirms only when a folder is chosen.
    ''' </summary>
    Private Sub SaveAndSelectFilepath(brand As String)
        ' Expects dms.Record("DataFile") to have been filled by the calling export. This method
        ' does not call the server itself.
        Dim filepath As String, filename As String

        'For Kia, the filename differs per type
        Select Case brand
            Case "Kia/Hyundai Standard"
                ' Each name starts with a backslash because it is joined directly to the folder
                ' path returned by the dialog.
                filename = "\StockOrder_S.csv"
            Case "Kia/Hyundai Warranty"
                filename = "\StockOrder_W.csv"
            Case Else
                filename = "\StockOrder.csv"
        End Select

        Dim FolderBrowserDialogExport As New System.Windows.Forms.FolderBrowserDialog
        FolderBrowserDialogExport.RootFolder = System.Environment.SpecialFolder.Desktop
        ' The dialog opens with C:\ selected, and the user can browse anywhere under the desktop
        ' root.
        FolderBrowserDialogExport.SelectedPath = "C:\"
        FolderBrowserDialogExport.Description = "Select Stock Order Filepath"
        If FolderBrowserDialogExport.ShowDialog() = DialogResult.OK Then
            ' For example, choosing D:\Orders for the warranty export gives
            ' D:\Orders\StockOrder_W.csv.
            filepath = FolderBrowserDialogExport.SelectedPath & filename

            ' Any file already at that path is replaced without asking.
            File.Delete(filepath)
            Dim sampleFile As StreamWriter = File.CreateText(filepath)
            ' Each attribute mark in the server reply becomes a CR/LF pair, so every attribute is
            ' written as one line of the file.
            sampleFile.Write(dms.Record("DataFile").StringVal.Replace(clsDmsData.AM, vbNewLine))
            sampleFile.Close()

            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox($"{brand} Stock Order exported as " & filepath, MsgBoxStyle.OkOnly, Nothing)
        Else
            ' On cancel, nothing is written and no message appears, but the caller still closes
            ' the form.
            dms.PleaseWaitClear()
        End If
    End Sub
End Class
