' Builds an old-unit returns note: the user enters parts one at a time, each is priced by a server
' program and listed in the grid, and the order is then submitted as one record. The dms record
' "Data" is shared state across the handlers: Add appends part numbers to field 4 and quantities
' to field 5, the account and branch handlers manage fields 3 and 6, and Complete fills fields 1
' and 2 before sending it. The expected order is a part lookup first, then Add, and finally
' Complete once an account or branch is set.
Imports TalvoTia.frmDmsBase

Public Class frmPartsOldUnitReturnsNote

#Region "Form Load"
    Private Sub FrmPartsOldUnitReturnsNote_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            With tblReturnsNoteDetails
                ' The grid has four columns: part, description, quantity and price. Column 4 is
                ' what UpdateTotalPriceOnNote sums.
                .Cols = 4
                .ColHeaderDesc(1) = "Part No"
                .ColWidth(1) = "100"
                .ColHeaderDesc(2) = "Description"
                .ColWidth(2) = "100"
                .ColHeaderDesc(3) = "Qty"
                .ColWidth(3) = 50
                .ColJustification(3) = HorizontalAlignment.Right
                .ColHeaderDesc(4) = "Price"
                .ColWidth(4) = 75
                .ColJustification(4) = HorizontalAlignment.Right
            End With

        Catch ex As Exception
            WriteDiagnostics("frmPartsOldUnitReturnsNote_frmPartsOldUnitReturnsNote_Load - Error: " & ex.Message)
        End Try
        ' Runs even if grid setup failed, so the label is initialised from the still-empty grid.
        UpdateTotalPriceOnNote()
    End Sub

#End Region

#Region "Part 1 - Get Spare Part to be returned"
    Private Sub DmsTextBox1_DmsUpdated() Handles txtPart.DmsUpdated
        Try
            ' An empty entry does nothing, so clearing the box does not trigger a lookup.
            If dms.data("Part") = "" Then Exit Sub
            dms.createrecordonly("tmp")
            dms.data("tmp") = dms.data("Part")
            dms.data("tmp", 2) = dmsuser.BranchNo
            dms.createrecordonly("PartDetails")
            ' The lookup sends the part number with the user's branch in field 2.
            dms.record("PartDetails") = dms.CallProg("WIN.PARTS.GET.DETAIL", dms.record("tmp"))
            ' A reply of "0" means the part was not found, so the entry and its details are wiped
            ' and focus goes back to the part box.
            If dms.data("PartDetails") = "0" Then
                clsDmsData.DmsMsgbox("Invalid Part Number", MsgBoxStyle.Exclamation, "Part Number")
                dms.data("Part") = ""
                dms.resetrecord("Part")
                dms.resetrecord("PartDetails")
                txtPart.Focus()
                Exit Sub
            End If
            ' Pre-fills the quantity (Part field 2) from field 52 of the part details, which the
            ' user can then edit.
            dms.datanumeric("Part", 2) = dms.datanumeric("PartDetails", 52)
            Me.AcceptButton = btnAdd
            TXTqTY.Focus()
        Catch ex As Exception
            WriteDiagnostics("frmPartsOldUnitReturnsNote_DmsTextBox1_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            Dim SPartNo As String = dms.data("Part")
            ' Converting a non-numeric or empty quantity throws, and the handler only logs it.
            Dim qty As Integer = dms.data("Part", 2)
            ' Compares the entered part with column 1 of every grid row, so each part can appear
            ' only once on the note.
            For CheckForIteam = 1 To tblReturnsNoteDetails.RowCount
                If SPartNo = tblReturnsNoteDetails.data(CheckForIteam, 1, 1) Then
                    clsDmsData.DmsMsgbox("This part number is already on the list!", MsgBoxStyle.Exclamation, "Return Old Units")
                    ' Both records are recreated empty, so the rejected entry must be looked up
                    ' again before it can be added.
                    dms.createrecordonly("Part")
                    dms.createrecordonly("PartDetails")
                    Exit Sub
                End If
            Next
            'insert to the relevant Table and change to relevant fields
            Dim Price As String
            dms.createrecordonly("gspin")
            dms.createrecordonly("gspout")
            dms.data("gspin") = SPartNo
            dms.data("gspin", 2) = dmsuser.BranchNo
            dms.data("gspin", 3) = qty
            dms.record("gspout") = dms.CallProg("WIN.GET.SURCHARGE.PRICE", dms.record("gspin"))
            ' Adds one grid row per value in gspout's field 1, with price from field 1 and quantity
            ' from field 2, while Data gets only one entry per part.
            For Lup = 1 To dms.Dcount("gspout", 1)
                Price = dms.datamr2("gspout", 1, Lup)
                tblReturnsNoteDetails.AddRow(New String() {dms.data("Part"), dms.data("PartDetails", 3), dms.data("gspout", 2, Lup), Price})
            Next Lup
            ' With two parts already stored, Dcount returns 2 and the new part goes into value 3
            ' of fields 4 and 5.
            Dim Idx As Integer = dms.Dcount("Data", 4) + 1 'add count by one for next line of data
            dms.data("Data", 4, Idx) = dms.data("Part")
            dms.data("Data", 5, Idx) = dms.data("Part", 2)
            dms.createrecordonly("Part")
            dms.createrecordonly("PartDetails")
            ' Enter now submits the note until the next part lookup sets btnAdd back as the
            ' default button.
            Me.AcceptButton = btnComplete
            txtPart.Focus()
            UpdateTotalPriceOnNote()
        Catch ex As Exception
            WriteDiagnostics("frmPartsOldUnitReturnsNote_btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Part 2 Update Total Price"
    Private Sub UpdateTotalPriceOnNote()
        Try
            ' Summing the price column, which holds one value per grid row, gives the total.
            lblTotalPrice.Text = "Total Price   " & tblReturnsNoteDetails.SumColumn(4)
        Catch ex As Exception
            WriteDiagnostics("frmPartsOldUnitReturnsNote_UpdateTotalPriceOnNote - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Part 3 Get Either Suppplier or Branch"
    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected
        Try
            GroupBox1.Enabled = True
            ' Choosing an account clears field 6, so only one of the two targets stays set.
            dms.data("Data", 6) = ""
        Catch ex As Exception
            WriteDiagnostics("frmPartsOldUnitReturnsNote_DmsAccountList1_AccountSelected - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub DmsBranchList1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsBranchList1.Validated
        Try
            ' Field 3 is cleared only when field 6 already has a value, so leaving the branch list
            ' empty keeps any earlier account.
            If dms.data("Data", 6) <> "" Then
                dms.data("Data", 3) = "" 'if the user has previously selected an account clear this down as only one is needed
            End If
            GroupBox1.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmPartsOldUnitReturnsNote_DmsBranchList1_Validated - Error: " & ex.Message)
        End Try
    End Sub
#End Region

    Private Sub BtnComplete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnComplete.Click
        Try
            'check if supplier or branch supplied is your branch, if so change value from branch to nothing as not a real supplier
            If dms.data("Data", 6) = dmsuser.BranchNo.ToString Then
                dms.data("Data", 6) = ""
            End If
            If dms.data("Data", 3) = "" And dms.data("Data", 6) = "" Then 'check if a supplier has been selected
                clsDmsData.DmsMsgbox("Must enter supplier or branch no!", MsgBoxStyle.Exclamation, "Return Old Units")
                Exit Sub
            End If
            ' Disabled before the server call so the note cannot be submitted twice. The catch
            ' block re-enables it if anything fails.
            btnComplete.Enabled = False ' disable button
            dms.data("Data", 1) = dmsuser.BranchNo
            dms.data("Data", 2) = dmsuser.StaffNo
            dms.createrecordonly("Result")
            dms.record("Result") = dms.CallProg("WIN.PARTS.RETURN.OLD.UNITS", dms.record("Data"))
            Dim obj = New DmsObjects.Functions
            ' Field 2 of the server reply identifies the goods-in document that is then opened.
            obj.GetDocument("GOODSIN", dms.data("Result", 2), True, dmsuser.BranchNo, False, 5, 1, True)
            ' Reached only when the call and the document step do not throw. Otherwise the form
            ' stays open for another try.
            Me.Close()
        Catch ex As Exception
            btnComplete.Enabled = True ' Re-enable button
            WriteDiagnostics("frmPartsOldUnitReturnsNote_btnComplete_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
