' Builds an "Inv" record from a passed-in vehicle record and lets three embedded pages add
' accessory, road fund licence and warranty lines to it through their events. Each event handler
' writes fields into Inv and then calls Populate, which clears and rebuilds the summary table from
' Inv alone, so the table always mirrors Inv. Clicking a summary row opens a discount dialog: OK
' writes back a new price and VAT, Cancel removes that line. The invoice button sends the whole
' Inv record to a server program and, on success, previews the returned document and closes the
' form. Load depends on the Vehicle record stored by the constructor.
Imports DorleVo.clsDmsData
Imports TalvoTia.frmDmsBase

Public Class frmVehicleSupplementaryInvoice

    Private WithEvents frmAccessory As New frmDealerOptions()
    ''' <summary>
    ''' Created here but replaced in Load by an instance built from dms; because the field is
    ''' WithEvents, the AddWarranty handler follows the new instance when it is reassigned.
    ''' </summary>
    Private WithEvents frmWarrantyPage As New frmWarranty
    Private WithEvents frmRfl As New frmRoadFundLicence
    Public Sub New(vehicle As PrideRel.DynamicArray)
        ' This call is required by the designer.
        Call InitializeComponent()

        ' The Vehicle record keeps the passed array so later code can read its fields 1, 4, 25,
        ' 100, 117 and 118.
        dms.CreateRecordOnly("Vehicle")
        dms.set_record("Vehicle", vehicle)


        dms.CreateRecordOnly("Inv")
        dms.set_data("Inv", 1, 0, 0, dms.get_data("Vehicle", 100))

        ' Keeps Inv field 2 above the NominalBackPostDate parameter: with the parameter at 20000,
        ' a vehicle value of 19990 gives 20001, while 20000 or 20010 is copied unchanged, since
        ' only a strictly smaller value is replaced.
        If dms.get_datanumeric("Vehicle", 25) < CInt(dmsuser.Parameter("NominalBackPostDate")) Then
            dms.set_data("Inv", 2, 0, 0, CStr(CInt(dmsuser.Parameter("NominalBackPostDate")) + 1))
        Else
            dms.set_data("Inv", 2, 0, 0, dms.get_data("Vehicle", 25))
        End If

        dms.set_data("Inv", 3, 0, 0, dmsuser.StaffNo)
    End Sub

    Private Sub frmVehicleSupplementaryInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Each sub-form is hosted inside its tab through MakeContained and then shown so its
            ' controls render there.
            tabAccessory.Controls.Add(frmAccessory.MakeContained)
            frmAccessory.Show()

            tabRoadFundTax.Controls.Add(frmRfl.MakeContained)
            frmRfl.Show()

            ' The boolean is True only when Vehicle field 4 begins with "New", and the check is
            ' case-sensitive.
            frmWarrantyPage = New frmWarranty(dms, IIf(dms.get_data("Vehicle", 4).StartsWith("New"), True, False), dms.get_data("Vehicle", 1))
            tabWarranty.Controls.Add(frmWarrantyPage.MakeContained)
            frmWarrantyPage.Show()

            With TabControl1
                ' Clearing and re-adding the tab pages fixes their order, whatever order the
                ' designer used.
                .TabPages.Clear()
                .TabPages.Add(tabInvDetails)
                .TabPages.Add(tabAccessory)
                .TabPages.Add(tabRoadFundTax)
                .TabPages.Add(tabWarranty)
            End With

            ' Event raising is switched back on before the refresh, so bound controls update from
            ' the freshly built records.
            dms.NoEvents = False
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmVehicleSupplementaryInvoice_frmVehicleSupplementaryInvoice_Load - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub frmAccessory_AddOption(Description As String, SalePrice As String, Vat As String, Cost As String,
                                       VatCode As String, OtherData As String, Retail As String, VatIncSale As String) Handles frmAccessory.AddOption
        Try
            ' Appends after the current number of descriptions: with two accessories held, the new
            ' one goes at index 3, and all seven fields share that index so the columns stay
            ' aligned.
            Dim noOfRows As Integer = dms.get_Dcount("Inv", 4, 0) + 1

            dms.set_data("Inv", 4, noOfRows, 0, Description)
            dms.set_data("Inv", 5, noOfRows, 0, Retail)
            dms.set_data("Inv", 6, noOfRows, 0, SalePrice)
            dms.set_data("Inv", 7, noOfRows, 0, Vat)
            dms.set_data("Inv", 8, noOfRows, 0, OtherData)
            dms.set_data("Inv", 9, noOfRows, 0, Cost)
            dms.set_data("Inv", 19, noOfRows, 0, VatIncSale)

        Catch ex As Exception
            WriteDiagnostics("frmVehicleSupplementaryInvoice_frmAccessory_AddOption - Error: " & ex.Message)
        End Try
        ' Sits outside the Try, so the table is rebuilt even when one of the writes above fails.
        Call Populate()
    End Sub

    ''' <summary>
    ''' Columns 1 and 2 have zero width and hold the row type (1 accessory, 2 warranty, 3 licence)
    ''' and the Inv offset, which tableSummary_RowSelected reads back to find the line.
    ''' </summary>
    Private Sub Populate()
        Try
            'Accessories
            With tableSummary
                .ClearTable()
                .Cols = 4
                .ColHeaderDesc(1) = "Type"
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Offset"
                .ColWidth(2) = 0
                .ColHeaderDesc(3) = "Description"
                .ColWidth(3) = 200
                .ColHeaderDesc(4) = "Price"
                .ColWidth(4) = 120
                .ColJustification(4) = HorizontalAlignment.Right

                ' Shown price is (sale + VAT) / 100 in "N" format: a sale of 12500 with VAT of
                ' 2500 shows as 150.00.
                For x As Integer = 1 To dms.get_Dcount("Inv", 4, 0)
                    .AddRow({"1", x, dms.get_data("Inv", 4, x, 0), Format((dms.get_datanumeric("Inv", 6, x, 0) + _
                                                                           dms.get_datanumeric("Inv", 7, x, 0)) / 100, "N")}, False)
                Next

                ' A warranty row appears only when the miles field 10 is set, and a non-empty
                ' description in field 15 takes priority over the built-up text.
                If dms.get_data("Inv", 10, 0) <> "" Then
                    Dim columnTextToUse As String
                    If dms.get_data("Inv", 15, 0) <> "" Then
                        columnTextToUse = dms.get_data("Inv", 15, 0)
                    Else
                        ' Term is multiplied by 12 and rounded to the nearest month: miles "60"
                        ' with term 1.5 gives 18 + 0.5 = 18.5, truncated to 18, so "60k miles, 18
                        ' Month Warranty".
                        columnTextToUse = dms.get_data("Inv", 10, 0) & "k miles, " & Int(dms.get_datanumeric("Inv", 11, 0) * 12 + 0.5) & " Month Warranty"
                    End If
                    .AddRow({"2", 1, columnTextToUse, Format((dms.get_datanumeric("Inv", 12, 0) + _
                                                               dms.get_datanumeric("Inv", 13, 0)) / 100, "N")}, False)
                End If

                If dms.get_data("Inv", 16, 0) <> "" Then
                    ' The licence price is field 18 as get_datamr2 returns it, with no VAT added,
                    ' unlike the other two row types.
                    .AddRow({"3", "1", dms.get_data("Inv", 16, 0), dms.get_datamr2("Inv", 18, 0)}, False)

                End If

                .resizeTable()

            End With
        Catch ex As Exception
            WriteDiagnostics("frmVehicleSupplementaryInvoice_Populate - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only one warranty is kept, at index 0 of fields 10 to 15, so a second warranty overwrites
    ''' the first.
    ''' </summary>
    Private Sub frmWarrantyPage_AddWarranty(Miles As String, Term As String, SalePrice As String, vat As String, cost As String, Description As String) Handles frmWarrantyPage.AddWarranty
        Try
            'Warranty Details
            dms.set_data("Inv", 10, 0, 0, Miles)
            dms.set_data("Inv", 11, 0, 0, Term)
            dms.set_data("Inv", 12, 0, 0, SalePrice)
            dms.set_data("Inv", 13, 0, 0, vat)
            dms.set_data("Inv", 14, 0, 0, cost)
            dms.set_data("Inv", 15, 0, 0, Description)
            Call Populate()
        Catch ex As Exception
            WriteDiagnostics("frmVehicleSupplementaryInvoice_frmWarrantyPage_AddWarranty - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnInvoice_Click(sender As Object, e As EventArgs) Handles btnInvoice.Click
        Try
            dms.CreateRecordOnly("Result")

            ' The program receives the whole Inv record. A first result field of "0" signals
            ' failure, with field 2 holding the message; otherwise field 2 is the key passed to
            ' GetDocument.
            dms.set_record("Result", dms.CallProg("WIN.VEHICLES.SUPPLEMENTARY.INVOICE", dms.get_record("Inv")))
            If dms.get_data("Result", 1) = "0" Then
                DmsMsgbox("Error: " & dms.get_data("Result", 2))
            Else
                Dim objFunctions As New DmsObjects.Functions() With {.Printer = DmsObjects.Functions.PrintType.Preview}
                objFunctions.GetDocument("INVOICE", dms.get_data("Result", 2), True, dmsuser.BranchNo, True, 5, 1, True)
                ' The form closes only on success, so after an error the user can still change the
                ' lines and try again.
                Me.Close()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmVehicleSupplementaryInvoice_btnInvoice_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Like the warranty, a single licence is held at index 0, so adding another replaces it.
    ''' </summary>
    Private Sub frmRfl_RflAdded(Description As String, term As String, amount As String) Handles frmRfl.RflAdded
        Try
            dms.set_data("Inv", 16, 0, 0, Description)
            dms.set_data("Inv", 17, 0, 0, term)
            dms.set_data("Inv", 18, 0, 0, amount)
            Call Populate()
        Catch ex As Exception
            WriteDiagnostics("frmVehicleSupplementaryInvoice_frmRfl_RflAdded - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tableSummary_RowSelected(ByVal RowNo As Integer) Handles tableSummary.RowSelected
        Try
            Dim salePrice As String = String.Empty
            Dim vat As String = String.Empty
            ' The hidden type column selects the fields to read; the accessory offset comes from
            ' hidden column 2, which Populate filled with the loop index.
            Select Case tableSummary.get_data(RowNo, 1, 1)
                Case "1"  'accessory select

                    Dim accIndex As Integer = tableSummary.get_data(RowNo, 2, 1)
                    salePrice = dms.get_datamr2("Inv", 6, accIndex)
                    vat = dms.get_datamr2("Inv", 7, accIndex)
                Case "2"
                    salePrice = dms.get_datamr2("Inv", 12, 0)
                    vat = dms.get_datamr2("Inv", 13, 0)
                Case "3"
                    salePrice = dms.get_datamr2("Inv", 18, 0)
                    ' A licence line carries no VAT, so the dialog gets "0".
                    vat = 0
            End Select


            Dim frmSupplementaryDiscount = New frmVehicleSupplementaryInvoiceDiscount(tableSummary.get_data(RowNo, 3, 1), salePrice, vat)
            frmSupplementaryDiscount.ShowDialog()

            ' On OK only the price and VAT fields change; a licence line stores only the price.
            If frmSupplementaryDiscount.DialogResult = Windows.Forms.DialogResult.OK Then
                Select Case tableSummary.get_data(RowNo, 1, 1)
                    Case "1"  'accessory select
                        Dim accIndex As Integer = tableSummary.get_data(RowNo, 2, 1)
                        dms.set_datamr2("Inv", 6, accIndex, 0, frmSupplementaryDiscount.SalePrice)
                        dms.set_datamr2("Inv", 7, accIndex, 0, frmSupplementaryDiscount.Vat)
                    Case "2"
                        dms.set_datamr2("Inv", 12, 0, 0, frmSupplementaryDiscount.SalePrice)
                        dms.set_datamr2("Inv", 13, 0, 0, frmSupplementaryDiscount.Vat)
                    Case "3"
                        dms.set_datamr2("Inv", 18, 0, 0, frmSupplementaryDiscount.SalePrice)
                End Select
            End If

            ' Cancel here deletes the whole line, not only the edit; any other dialog result
            ' leaves Inv unchanged.
            If frmSupplementaryDiscount.DialogResult = Windows.Forms.DialogResult.Cancel Then
                Select Case tableSummary.get_data(RowNo, 1, 1)
                    Case "1"  'accessory select
                        Dim accIndex As Integer = tableSummary.get_data(RowNo, 2, 1)
                        dms.Delete("Inv", 4, accIndex, 0)
                        dms.Delete("Inv", 5, accIndex, 0)
                        dms.Delete("Inv", 6, accIndex, 0)
                        dms.Delete("Inv", 7, accIndex, 0)
                        dms.Delete("Inv", 8, accIndex, 0)
                        dms.Delete("Inv", 9, accIndex, 0)
                        dms.Delete("Inv", 19, accIndex, 0)
                    Case "2"
                        dms.Delete("Inv", 10, 0, 0)
                        dms.Delete("Inv", 11, 0, 0)
                        dms.Delete("Inv", 12, 0, 0)
                        dms.Delete("Inv", 13, 0, 0)
                        dms.Delete("Inv", 14, 0, 0)
                        dms.Delete("Inv", 15, 0, 0)
                    Case "3"
                        dms.Delete("Inv", 16, 0, 0)
                        dms.Delete("Inv", 17, 0, 0)
                        dms.Delete("Inv", 18, 0, 0)
                End Select
            End If
            ' Forms shown with ShowDialog are not disposed on close, so this is done by hand
            ' before the table is rebuilt.
            frmSupplementaryDiscount.Dispose()
            Call Populate()

        Catch ex As Exception
            WriteDiagnostics("frmVehicleSupplementaryInvoice_tableSummary_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDeliveryAddress_Click(sender As Object, e As EventArgs) Handles btnDeliveryAddress.Click
        Try
            ' Fields 22 and 23 are overwritten with whatever the dialog holds, however it was
            ' closed.
            Using frmDelivery = New frmDeliveryDetails(dms.get_record("Inv"))
                frmDelivery.ShowDialog()
                dms.set_data("Inv", 22, 0, 0, frmDelivery.DeliveryDetailsName)
                dms.set_data("Inv", 23, 0, 0, frmDelivery.DeliveryDetailsAddress)
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmVehicleSupplementaryInvoice_btnDeliveryAddress_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inv field 20 selects where the account in field 21 comes from: 2 takes the private account
    ''' in Vehicle field 117, 3 the business account in Vehicle field 118, 4 an account picked in a
    ''' dialog, and any other value clears field 21.
    ''' </summary>
    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged
        Try
            If dms.get_datanumeric("Inv", 20) = "2" Then
                If dms.get_data("Vehicle", 117) = "" Then
                    DmsMsgbox("No Private Account Set up on Customer Record!", MsgBoxStyle.Exclamation, "Vehicle Invoice")
                    ' With no account on the vehicle, the choice is reset to 0 and field 21 keeps
                    ' its old value.
                    dms.set_datanumeric("Inv", 20, 0, 0, "0")
                Else
                    dms.set_data("Inv", 21, 0, 0, dms.get_data("Vehicle", 117))
                End If
            ElseIf dms.get_datanumeric("Inv", 20) = "3" Then
                If dms.get_data("Vehicle", 118) = "" Then
                    DmsMsgbox("No Business Account Set up on Customer Record!", MsgBoxStyle.Exclamation, "Vehicle Invoice")
                    dms.set_datanumeric("Inv", 20, 0, 0, "0")
                Else
                    dms.set_data("Inv", 21, 0, 0, dms.get_data("Vehicle", 118))
                End If
            ElseIf dms.get_datanumeric("Inv", 20) = "4" Then
                Dim oAccount As New QualaVel.frmSelectAccount
                oAccount.ShowDialog()
                ' AccountNo is stored however the selection dialog was closed.
                dms.set_data("Inv", 21, 0, 0, oAccount.AccountNo)
                ' The empty Catch keeps a failed Dispose out of the diagnostics written below.
                Try
                    oAccount.Dispose()
                Catch
                End Try
            Else
                dms.set_data("Inv", 21, 0, 0, "")
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleInvoice.DmsLookup1_DmsChanged - Error: " & ex.Message)
        End Try

    End Sub

End Class
