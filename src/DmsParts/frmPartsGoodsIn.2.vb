' Handles goods-in entry for this form in two ways. The user can drop or pick one invoice image or
' PDF, which is base64-encoded and sent to the host program WIN.PARTS.GOODSIN.FROM.FILE; the
' returned goods note is then loaded into the grid. Or the user can type part numbers one at a
' time: addPart looks up or creates the part in the shared "Part" and "PartsDetail" records, and
' btnAddLine_Click turns those records into a row of ds.Tables(0). CreateDataView must have built
' that table before a part is entered, because the duplicate check and the add-line step both read
' it.
Imports DevExpress.XtraEditors
Imports TalvoTia
Imports DorleVo
Imports PrideRel
Imports System.IO
Imports System.Windows.Forms
Imports DevExpress.XtraBars

Partial Public Class frmPartsGoodsIn
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' Goods in from document (invoice photo or PDF) – drag & drop or File Import selection
    ''' </summary>
    Private Sub grpGoodsInDocument_Load() Handles MyBase.Load
        ' Document import depends on the "AI" licence. Without it the group is disabled and the
        ' drag handlers are never attached, so the only response is the tooltip in
        ' frmPartsGoodsIn_MouseMove.
        Dim aiLicenced As Boolean = dms.hasLicence("AI")
        grpGoodsInDocument.Enabled = aiLicenced
        If aiLicenced Then
            grpGoodsInDocument.AllowDrop = True
            AddHandler grpGoodsInDocument.DragEnter, AddressOf GoodsInDoc_DragEnter
            AddHandler grpGoodsInDocument.DragDrop, AddressOf GoodsInDoc_DragDrop
        End If
    End Sub

    Private Sub frmPartsGoodsIn_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        ' The tooltip only matters while the group is disabled. e.Location is in form coordinates
        ' and is tested against Bounds, which are relative to the group's parent, so this works
        ' only while the group sits directly on the form.
        If grpGoodsInDocument.Enabled Then Exit Sub

        If grpGoodsInDocument.Bounds.Contains(e.Location) Then
            ' _aiTooltipShown shows the tooltip once each time the pointer enters the group area,
            ' not on every move. It is cleared on leaving, so re-entering shows it again for 3000
            ' ms, offset 12 px from the pointer.
            If Not _aiTooltipShown Then
                ttAiLicence.Show("Please contact Navigator to enable AI options", Me, e.X + 12, e.Y + 12, 3000)
                _aiTooltipShown = True
            End If
        Else
            If _aiTooltipShown Then
                ttAiLicence.Hide(Me)
                _aiTooltipShown = False
            End If
        End If
    End Sub

    Private Sub btnImportFile_Click(sender As Object, e As EventArgs) Handles btnImportFile.Click
        Using ofd As New OpenFileDialog()
            ofd.Title = "Select Goods In Document"
            ' The filter lists the same types that ProcessUploadedFile accepts; the extension is
            ' still checked there.
            ofd.Filter = "Supported files (*.jpg;*.jpeg;*.png;*.webp;*.gif;*.pdf)|*.jpg;*.jpeg;*.png;*.webp;*.gif;*.pdf"
            ofd.FilterIndex = 1
            ofd.Multiselect = False

            If ofd.ShowDialog() = DialogResult.OK Then
                ProcessUploadedFile(ofd.FileName)
            End If
        End Using
    End Sub

    Private Sub GoodsInDoc_DragEnter(sender As Object, e As DragEventArgs)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim files() As String = DirectCast(e.Data.GetData(DataFormats.FileDrop), String())
            ' Only a drop of exactly one file with an allowed extension gets the Copy effect.
            ' GetExtension returns text such as ".pdf", which is lowered, so _allowedExtensions
            ' must hold lowercase entries with the leading dot.
            If files.Length = 1 Then
                Dim ext As String = IO.Path.GetExtension(files(0)).ToLower()
                If Array.IndexOf(_allowedExtensions, ext) >= 0 Then
                    e.Effect = DragDropEffects.Copy
                    Return
                End If
            End If
        End If
        e.Effect = DragDropEffects.None
    End Sub

    Private Sub GoodsInDoc_DragDrop(sender As Object, e As DragEventArgs)
        ' Drops of several files are ignored here without any message.
        Dim files() As String = DirectCast(e.Data.GetData(DataFormats.FileDrop), String())
        If files.Length = 1 Then
            ProcessUploadedFile(files(0))
        End If
    End Sub

    Private Sub ProcessUploadedFile(filePath As String)
        Try
            Dim ext As String = IO.Path.GetExtension(filePath).ToLower()
            ' The check is repeated because files from the Import dialog never pass through
            ' GoodsInDoc_DragEnter.
            If Array.IndexOf(_allowedExtensions, ext) < 0 Then
                clsDmsData.DmsMsgbox("Only JPG, PNG, WEBP, GIF and PDF files are supported.", MsgBoxStyle.Exclamation, "Goods In Document")
                Return
            End If

            ' The whole file is read into memory. The fields change only after the read succeeds,
            ' so a missing or locked file leaves the previous selection in place and goes to the
            ' Catch.
            Dim fileBytes() As Byte = IO.File.ReadAllBytes(filePath)
            _uploadedFileName = IO.Path.GetFileName(filePath)
            _uploadedBase64 = Convert.ToBase64String(fileBytes)

            lblSelectedFile.Text = "Selected: " & _uploadedFileName
            lblDropHint.Text = "File ready to submit. Drop another file or click Import to change."

            ' The document is sent straight away, even though the hint text talks about
            ' submitting.
            SendGoodsInDocument()
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_ProcessUploadedFile - Error: " & ex.Message)
            clsDmsData.DmsMsgbox("Failed to load file: " & ex.Message, MsgBoxStyle.Critical, "Goods In Document")
        End Try
    End Sub

    Private Sub SendGoodsInDocument()
        Try
            ' A fresh goodsIn record carries the file name in attribute 1 and the base64 content
            ' in attribute 2. The host program's reply replaces the whole GoodsNote record.
            dms.CreateRecordOnly("goodsIn")
            dms.data("goodsin", 1) = _uploadedFileName
            dms.data("goodsin", 2) = _uploadedBase64
            dms.record("GoodsNote") = dms.callprog("WIN.PARTS.GOODSIN.FROM.FILE", dms.record("goodsin"))
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_SendGoodsInDocument - Error: " & ex.Message)
            clsDmsData.DmsMsgbox("Failed to send document: " & ex.Message, MsgBoxStyle.Critical, "Goods In Document")
        End Try
        ' PopulateParts and calctots run even when the send fails, so the grid shows whatever
        ' GoodsNote holds at that point.
        PopulateParts()
        calctots()
    End Sub


    ''' <summary>
    ''' Sets the retail flag, changing various features
    ''' </summary>
    Public Property Retail() As Boolean
        Get
            Return _Retail
        End Get
        Set(ByVal value As Boolean)
            ' Retail mode blocks cost entry, hides bin location and the update button, and
            ' relabels the franchise field. addPart also reads _Retail to decide whether btnUpdate
            ' is shown.
            _Retail = value
            If _Retail Then
                TXTcOST.Enabled = False
                btnUpdate.Visible = False
                lblFranchise.Text = "Supplier"
                lblBinLocation.Visible = False
                txtBinLocation.Visible = False
            Else
                TXTcOST.Enabled = True
                btnUpdate.Visible = True
                lblFranchise.Text = "Franchise"
                lblBinLocation.Visible = True
                txtBinLocation.Visible = True


            End If
        End Set
    End Property
    ''' <summary>
    ''' Shows the form modally for callers that use this name.
    ''' </summary>
    Public Sub DmsShowDialog()
        Me.ShowDialog()
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub
 ''' <summary>
 ''' Guards against re-entry while the handler writes part attribute 1 back with the upper-cased and
 ''' looked-up values.
 ''' </summary>
 Private _rewritingPartNo As Boolean
    ''' <summary>
    ''' When tabbing away from the part number field, validate it and enter this into the part number array
    ''' </summary>
    Private Sub txtPartNo_DmsUpdated() Handles txtPartNo.DmsUpdated
        Try


            If _rewritingPartNo = True Then Exit Sub
            If dms.data("Part", 1) = "" Then Exit Sub
            dms.data("Part", 1) = dms.data("Part", 1).ToUpper
            _rewritingPartNo = True

            Dim noCheck As Boolean = False
            ' When Print attribute 2 is "1", the check for a part already in the grid is skipped.
            If dms.data("Print", 2) = "1" Then noCheck = True
            addPart(noCheck)
            ' The typed part number is replaced by PartsDetail attribute 2 from the lookup.
            dms.data("Part", 1) = dms.data("PartsDetail", 2)


            _rewritingPartNo = False
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_txtPartNo_DmsUpdated - Error:   " & ex.Message)
        End Try
    End Sub

    Private Sub addPart(Optional NoCHeck As Boolean = False)
        Try
            If NoCHeck = False Then

                ' Each grid row is compared with the entered part number. A match clears the part
                ' and its details and returns the user to the part number field.
                For Each r As System.Data.DataRow In ds.Tables(0).Rows
                    If r("PartNo") = dms.data("Part", 1) Then
                        clsDmsData.DmsMsgbox("Part already on Goods In, update existing quantity!", MsgBoxStyle.Exclamation, "Goods In")
                        dms.data("Part", 1) = ""
                        dms.resetrecord("PartsDetail")
                        txtPartNo.Focus()
                        Exit Sub
                    End If
                Next
            End If

            ' Branch and GoodsNote attribute 1 go into the record sent to WIN.PARTS.GET.DETAIL.
            ' Attribute 4.1 is overwritten later by the bin values from PartsDetail 34.
            dms.data("Part", 2) = dmsuser.BranchNo


            dms.data("Part", 4, 1) = dms.data("GoodsNote", 1)


            dms.CreateRecordOnly("PartsDetail")
            Dim PartNo As String = dms.record("Part").StringVal
            dms.record("PartsDetail") = dms.CallProg("WIN.PARTS.GET.DETAIL", dms.record("Part"))
            ' Unlike the kit and invalid-code exits, the not-for-sale exit leaves the part number
            ' and details in place.
            If dms.data("PartsDetail", 25) = "0" Then
                clsDmsData.DmsMsgbox("Part not available for sale", MsgBoxStyle.Exclamation, "Part Number")
                Exit Sub
            End If
            If dms.data("PartsDetail", 90) <> "" Then
                clsDmsData.DmsMsgbox("This part is a code for a KIT and cannot be goods'd in!", MsgBoxStyle.Exclamation, "Kit Part")
                dms.data("Part", 1) = ""
                dms.resetrecord("PartsDetail")
                txtPartNo.Select()
                Exit Sub
            End If
            ' PartsDetail attribute 1 = "0" means the part was not found. It is rejected when
            ' attribute 48 is 1; otherwise the user may create it.
            If dms.data("PartsDetail", 1) = "0" Then
                If dms.datanumeric("PartsDetail", 48) = "1" Then
                    clsDmsData.DmsMsgbox("Invalid Product Code!", MsgBoxStyle.Exclamation, "Invalid Part No")
                    dms.data("Part", 1) = ""
                    dms.resetrecord("PartsDetail")
                    txtPartNo.Select()
                    Exit Sub
                End If

                dms.record("PartsDetail") = createPart()

                ' A cancelled creation comes back with attribute 1 = "0", so the Part record is
                ' reset.
                If dms.data("PartsDetail", 1) = "0" Then
                    dms.resetrecord("Part")
                    txtPartNo.Focus()
                    Exit Sub
                End If

            End If
            ' An empty quantity defaults to 1.
            If dms.data("Part", 5) = "" Then dms.data("Part", 5) = "1"


            ' The cost attribute is chosen by offset: GoodsNote 6 = 2 reads PartsDetail 14, and 0
            ' reads PartsDetail 12.
            dms.data("Part", 3) = dms.data("PartsDetail", 12 + dms.datanumeric("GoodsNote", 6))
            dms.data("Part", 4, 1) = dms.data("PartsDetail", 34, 1)
            dms.data("Part", 4, 2) = dms.data("PartsDetail", 34, 2)
            dms.data("Part", 6) = dms.data("PartsDetail", 18)
            ' The surcharge fields appear only when the part has a PartsDetail 18 value.
            If dms.data("Part", 6) = "" Then
                lblSurcharge.Visible = False
                txtSurcharge.Visible = False
            Else
                lblSurcharge.Visible = True
                txtSurcharge.Visible = True
            End If


            ' Cleared for each new lookup so a bin change from an earlier part does not trigger a
            ' bin update.
            _BinLocChanged = False
            If dms.datanumeric("PartsDetail", 48) = 1 Then
                btnUpdate.Visible = False
            Else
                btnUpdate.Visible = Not _Retail
            End If
            ' Pressing Enter now adds the line.
            Me.AcceptButton = btnAddLine
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_addPart - Error: " & ex.Message)
        End Try
    End Sub
    Private Function createPart() As DynamicArray
        Try
            ' Returns the new part record on OK. On cancel it returns a blank PartsDetail with
            ' attribute 1 = 0, which addPart treats as not created. On an exception it returns
            ' Nothing.
            Dim frm As New frmCreatePartShort(dms.data("Part", 1))
            If frm.ShowDialog = DialogResult.OK Then
                createPart = frm.PartsRecord
                frm.Dispose()
                frm = Nothing
            Else
                dms.CreateRecordOnly("PartsDetail")
                dms.data("PartsDetail", 1) = 0
                frm.Dispose()
                frm = Nothing
                createPart = dms.record("PartsDetail")

            End If


        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_createPart - Error: " & ex.Message)
            createPart = Nothing
        End Try
    End Function
    Private Sub btnAddLine_Click(sender As Object, e As EventArgs) Handles btnAddLine.Click
        Try
            If dms.data("Part", 1) = "" Then Exit Sub
            'Business rules - check for purchase order and insert claim no


            If dms.data("Part", 40) = "" Then

                ' The order check runs only while no order reference is set. A blank OrderRef from
                ' the dialog leaves attribute 40 empty, so _DefaultOrderRef can fill it next.
                Dim frm As New frmGoodsInCheckOrder(dms.record("PartsDetail"), "")
                If frm.DisplayRequired Then
                    frm.ShowDialog()
                    If frm.OrderRef = "" Then
                    Else
                        dms.data("Part", 40) = frm.OrderRef
                        dms.data("Part", 34) = frm.CustomerRef
                    End If
                End If
                frm.Dispose()
            End If

            If ((dms.data("Part", 40) = "") And (_DefaultOrderRef <> "")) Then
                dms.data("Part", 40) = _DefaultOrderRef
            End If

            ' A negative quantity is a credit and needs stock (PartsDetail 50) of at least its
            ' size. For example, qty -5 with stock 3 fails because 3 < 5.
            If dms.datanumeric("Part", 5) < 0 AndAlso
               dms.datanumeric("PartsDetail", 50) < dms.datanumeric("Part", 5) * -1 Then
                clsDmsData.DmsMsgbox("Insufficient parts in stock to credit this quantity!")
                Exit Sub
            End If

            ' Any "." in the quantity counts as fractional. This is allowed only when PartsDetail
            ' 92 is "1".
            If dms.data("Part", 5).IndexOf(".") >= 0 And dms.data("PartsDetail", 92) <> "1" Then
                clsDmsData.DmsMsgbox("Fractional quantity not allowed!", MsgBoxStyle.OkOnly, "")
                Exit Sub
            End If


            Dim r As System.Data.DataRow = ds.Tables(0).NewRow
            r("PartNo") = dms.data("Part", 1)
            r("ManPartNo") = dms.data("Part", 87)
            r("Description") = dms.data("PartsDetail", 3)
            r("BinLocation") = dms.data("Part", 4, 1)
            r("BinLocation 2") = dms.data("Part", 4, 2)
            r("Qty") = dms.data("Part", 5)
            r("Cost") = dms.datamr2("Part", 3)
            r("Retail") = dms.datamr2("PartsDetail", 6)
            If dms.data("PartsDetail", 19) <> "" Then r("Surcharge Cost") = dms.datamr2("PartsDetail", 19)
            ' Part attribute 3 holds cost in hundredths. For example, 1250 × 4 / 100 gives 50.00
            ' for the line total.
            r("Cost (Total)") = Format((CDec(dms.data("Part", 3)) * CDec(dms.data("Part", 5))) / 100, "N")
            r("Order_Ref") = dms.data("Part", 40)
            ' A blank or non-numeric value cannot go into the decimal column. The exception is
            ' swallowed and the cell stays null.
            Try
                r("EstCost") = dms.data("Part", 42)

            Catch ex As Exception

            End Try
            Try
                r("OrderQty") = dms.data("Part", 43)

            Catch ex As Exception

            End Try

            ' A barcode is set only when PartsDetail 84 is 1, using attribute 83 or else the part
            ' number.
            If dms.datanumeric("PartsDetail", 84) = 1 Then
                If dms.data("PartsDetail", 83) <> "" Then
                    r("BarCode") = dms.data("PartsDetail", 83)
                Else
                    r("BarCode") = dms.data("Part", 1)
                End If
            End If
            r("RetailIncVat") = dms.datamr2("PartsDetail", 85)
            ' The same claim number from TextBox1 is stamped on every line added.
            r("ClaimNo") = TextBox1.Text

            ds.Tables(0).Rows.Add(r)
            r = Nothing

            ' Only after the row is added is the changed bin location posted to the host for this
            ' branch and staff member.
            If _BinLocChanged Then
                dms.CreateRecordOnly("Bin")
                dms.data("Bin", 1) = dms.data("Part", 1)
                dms.data("Bin", 2, 1) = dms.data("Part", 4, 1)
                dms.data("Bin", 2, 2) = dms.data("Part", 4, 2)
                dms.data("Bin", 3) = dmsuser.BranchNo
                dms.data("Bin", 4) = dmsuser.StaffNo
                dms.CallProg("WIN.PARTS.BIN.UPDATE", dms.record("Bin"))
            End If

            ' Clears both records so the next part starts empty.
            dms.CreateRecordOnly("Part")
            dms.resetrecord("Part")
            dms.resetrecord("PartsDetail")
            dms.RefreshControls()
            txtPartNo.Focus()
            Me.AcceptButton = btnAddLine

            calctots()

        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_btnAddLine_Click - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub CreateDataView()
        Try
            ' Column order matters. The grid hides display columns 10–14 by index, which are
            ' Order_Ref, BarCode, RetailIncVat, OrderQty and EstCost, and ClaimNo at 15 stays
            ' visible. Inserting a column would shift which ones are hidden.
            ds = New System.Data.DataSet
            With ds.Tables.Add("Data")
                .Columns.Add("PartNo", GetType(String))
                .Columns.Add("ManPartNo", GetType(String))
                .Columns.Add("Description", GetType(String))
                .Columns.Add("BinLocation", GetType(String))
                .Columns.Add("BinLocation 2", GetType(String))

                .Columns.Add("Retail", GetType(Decimal))
                .Columns.Add("Cost", GetType(Decimal))
                .Columns.Add("Surcharge Cost", GetType(Decimal))
                .Columns.Add("Qty", GetType(Decimal))

                .Columns.Add("Cost (Total)", GetType(Decimal))
                .Columns.Add("Order_Ref", GetType(String))
                .Columns.Add("BarCode", GetType(String))
                .Columns.Add("RetailIncVat", GetType(Decimal))
                .Columns.Add("OrderQty", GetType(Decimal))
                .Columns.Add("EstCost", GetType(Decimal))
                .Columns.Add("ClaimNo", GetType(String))
                .AcceptChanges()

                dv = ds.Tables(0).DefaultView
                DmsReport1.DataSource = dv
                DmsReport1.Splits(0).DisplayColumns(14).Visible = False
                DmsReport1.Splits(0).DisplayColumns(10).Visible = False
                DmsReport1.Splits(0).DisplayColumns(11).Visible = False
                DmsReport1.Splits(0).DisplayColumns(12).Visible = False
                DmsReport1.Splits(0).DisplayColumns(13).Visible = False

            End With
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_CreateDataView - Error: " & ex.Message)
        End Try
    End Sub

End Class
