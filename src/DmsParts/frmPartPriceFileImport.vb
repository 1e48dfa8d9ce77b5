' Lets the user pick a CSV price file, save a blank template that holds only the header row, and
' import the chosen file through a server program. Locating stores the file path in field 2 of the
' "Data" record. The import handler reads that path, checks the file's header row, copies the raw
' bytes into the server incoming directory, and replaces the stored path with the server copy's
' path. It then passes the whole "Data" record to the asynchronous server import.
Imports System.IO
Imports Navigator.Core
Imports DorleVo

Imports Navigator.Core.Common.Helpers
Imports System.Net

Public Class frmPartPriceFileImport
    ''' <summary>
    ''' Cancelling the dialog exits early, so the stored path is left unchanged.
    ''' </summary>
    Private Sub BtnLocate_Click(sender As Object, e As EventArgs) Handles BtnLocate.Click
        With Me.OpenFileDialog1
            .Multiselect = False
            .DefaultExt = "csv"
            .ShowHelp = True
            If Me.OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        End With
        ' The chosen path goes into field 2, which BtnImport_Click reads both for validation and
        ' for the upload.
        dms.data("Data", 2) = Me.OpenFileDialog1.FileName
        dms.RefreshControls()
    End Sub

    Private Sub BtnDownloadTemplate_Click(sender As Object, e As EventArgs) Handles BtnDownloadTemplate.Click
        Dim headers As String() = {"PartNo", "Description", "RetailPrice", "DiscountCode", "Price1", "Price2", "Price3", "Price4", "CostPrice", "VorPrice", "TradePrice", "GroupCode", "Surcharge", "PackSize", "VatCode", "ForwardSupercession", "PreviousSupercession", "AlternativeNumber", "HazardousPartFlag", "Note", "OtherData", "ShelfLifeIndicator", "RenaultExtras1", "RenaultExtras2", "RenaultExtras3", "SizeInfo", "TyreDetails", "TaricCode", "StellantisTypeCode", "StellantisHierarchy", "StellantisAdvCode", "StellantisEuroparPrefix", "BarcodeNo", "IamProductIndicator", "TyreEfficiency", "ProductMake", "ProductModel", "ProductLifeStatus", "UnitOfMeasure", "FamilyCode", "ProductLine", "DealerNetworkCode"}

        ' Only the header line is written, with no data rows; a trailing newline is added when the
        ' file is saved.
        Dim templateContent As String = "" & String.Join(",", headers)

        Using saveFileDialog As New SaveFileDialog()
            saveFileDialog.Title = "Save Part Price Import Template"
            saveFileDialog.Filter = "CSV Files (*.csv)|*.csv"
            saveFileDialog.FileName = "PartPriceImportTemplate.csv"
            saveFileDialog.DefaultExt = "csv"

            If saveFileDialog.ShowDialog() = DialogResult.OK Then
                Try
                    File.WriteAllText(saveFileDialog.FileName, templateContent & Environment.NewLine)
                    MessageBox.Show("Template downloaded successfully!", "Download Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Catch ex As Exception
                    MessageBox.Show("Failed to save the template: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End Using
    End Sub


    Private Async Sub BtnImport_Click(sender As Object, e As EventArgs) Handles BtnImport.Click
        ' Field 1 and field 2 of the "Data" record must both be non-empty, and field 2 holds the
        ' path from BtnLocate_Click.
        If dms.data("Data", 1) = "" Or dms.data("Data", 2) = "" Then
            clsDmsData.DmsMsgbox(
                "Please fill both fields before importing!",
                MsgBoxStyle.Exclamation,
                "Missing Data!"
            )
            Exit Sub
        End If

        ' The button is disabled while the file is read and the asynchronous server call is
        ' awaited; the exits after the read, and the success path, re-enable it.
        BtnImport.Enabled = False

        If dms.data("Data", 2) = "" Then
            Exit Sub
        End If

        Dim lines As String() = Nothing
        Try
            lines = File.ReadAllLines(dms.data("Data", 2))
        Catch ex As Exception
            clsDmsData.DmsMsgbox(
                "The file could not be read: " & ex.Message,
                MsgBoxStyle.Critical,
                "Failed to import"
            )
            BtnImport.Enabled = True
            Exit Sub
        End Try
        If lines.Length = 0 Then
            clsDmsData.DmsMsgbox(
                "CSV file is empty.",
                MsgBoxStyle.Exclamation,
                "Invalid File!"
            )
            BtnImport.Enabled = True
            Exit Sub
        End If
        ' Header names are matched exactly and case-sensitively against the first line split on
        ' commas, and a name that is not found gives index -1.
        Dim headers As String() = lines(0).Split(",")
        Dim PartNoIndex As Integer = Array.IndexOf(headers, "PartNo")
        Dim DescriptionIndex As Integer = Array.IndexOf(headers, "Description")
        Dim PriceIndex As Integer = Array.IndexOf(headers, "Price")
        Dim CostPriceIndex As Integer = Array.IndexOf(headers, "CostPrice")
        Dim DiscountCodeIndex As Integer = Array.IndexOf(headers, "DiscountCode")
        Dim indexTotal As Integer = PartNoIndex + DescriptionIndex + PriceIndex + CostPriceIndex

        ' Each index is at least -1, so the sum reaches -4 only when all four names are absent.
        ' For example, PartNo at 0 with the other three missing gives -3, which passes.
        ' DiscountCodeIndex is not included in the sum.
        If indexTotal <= (0 - 4) Then
            clsDmsData.DmsMsgbox(
                "Please ensure all columns are in the file! Expecting 'PartNo', 'Description', 'Price', and 'CostPrice'/'DiscountCode'.",
                MsgBoxStyle.Critical,
                "Invalid File!"
            )

            BtnImport.Enabled = True
            Exit Sub
        End If

        Try

            Using fileStream As System.IO.FileStream = System.IO.File.OpenRead(dms.data("Data", 2))
            Dim fileBytes(fileStream.Length - 1) As Byte
            fileStream.Read(fileBytes, 0, fileStream.Length)
            ' The server copy is named after this machine's host name, so a host called WS01 gives
            ' WS01.csv in the incoming directory.
            Dim stemp As String = FolderHelper.CombinedPath(FolderHelper.ServerIncomingDirectory, $"{Dns.GetHostName()}.csv")
            dms.WriteFile(stemp, fileBytes)

            ' After this line, field 2 holds the server-side path, so the "Data" record sent below
            ' refers to the uploaded copy and not to a path on this workstation.
            dms.data("Data", 2) = stemp

            fileStream.Close()
            End Using

            dms.CreateRecordOnly("tmp")
            dms.record("tmp") = Await dms.CallProgAsync("WIN.PARTS.PRICE.FILE.IMPORT", dms.record("Data"))

        Catch ex As Exception
            ' Every exception in this block, including a failed server import, is reported with its
            ' own message.
            System.Windows.Forms.MessageBox.Show("The file could not be imported: " & ex.Message, "Failed to import", MessageBoxButtons.OK, MessageBoxIcon.Error)
            BtnImport.Enabled = True
            ' Clearing the path means a new Locate is needed before retrying, because the field
            ' may already point at the server copy.
            Me.dms.data("Data", 2) = ""
            Exit Sub

        End Try

        ' This is reached only when the upload and the server call finished without an exception.
        BtnImport.Enabled = True

        clsDmsData.DmsMsgbox(
            "Import Complete!",
            MsgBoxStyle.Information,
            "Import Complete!"
        )
    End Sub
End Class
