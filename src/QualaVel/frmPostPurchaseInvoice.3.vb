' Supports posting a vehicle purchase invoice by working on the form's shared "Data" record and
' the dsVehicle "Vehicle" table. Each lookup builds a scratch "tmp" record, sends it to a named
' server program through dms.CallProg, and reads the reply back into "Data".
' CheckInvoicePostedAlready sets _InvalidInvoice from the reply. lookupInvoiceByMake stores three
' amounts in field 30, and checkVehicleCostByMake reads them back to fill empty vehicle cost
' lines. Errors are written to diagnostics and never shown to the user.
Imports DorleVo.clsDmsData
Imports DorleVo.frmDmsUpdate
Imports DorleVo.products
Imports DmsObjects
Imports DmsObjects.dsInvoice
Imports PrideRel.frmPicker
Imports DorleVo.UserOptions
Imports TalvoTia.frmDmsBase

Partial Public Class frmPostPurchaseInvoice
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' With either field 2 or field 3 empty, the check is skipped and the invoice counts as valid;
    ''' otherwise the company number is put in front of field 2 and sent with field 3.
    ''' </summary>
    Private Sub CheckInvoicePostedAlready()
        Try

            If dms.get_data("Data", 3, 0, 0) = "" Then
                _InvalidInvoice = False
                Return
            End If

            If dms.get_data("Data", 2, 0, 0) = "" Then
                _InvalidInvoice = False
                Return
            End If

            dms.CreateRecordOnly("tmp")

            dms.set_data("tmp", 1, 0, 0, dmsuser.CompanyNo & dms.get_data("Data", 2, 0, 0))
            dms.set_data("tmp", 2, 0, 0, dms.get_data("Data", 3, 0, 0))
            dms.CreateRecordOnly("Result")

            ' The reply replaces the whole "Result" record, and the reply itself is handed to the
            ' dialog.
            dms.set_record("Result", dms.CallProg("WIN.PL.CHECK.INVOICE.POSTED", dms.get_record("tmp")))

            If dms.get_data("Result", 1, 0, 0) = "1" Then

                Dim frm As New GalnoTra.frmPurchaseLedgerCheckPosted(dms.get_record("Result"))
                ' Only Cancel clears the invoice number and marks it invalid; any other dialog
                ' result leaves _InvalidInvoice as it was before this call.
                If frm.ShowDialog = DialogResult.Cancel Then
                    dms.set_data("Data", 3, 0, 0, "")
                    _InvalidInvoice = True
                    DmsTextBox4.Focus()
                End If

            Else
                _InvalidInvoice = False
            End If

        Catch ex As Exception

            ' On an exception _InvalidInvoice keeps its earlier value.
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.CheckInvoicePostedAlready() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for the invoice number when field 3 is empty, then sends it with the branch and _Make;
    ''' a reply with "0" in field 1 means the lookup failed and "Data" is left untouched.
    ''' </summary>
    Private Sub lookupInvoiceByMake()
        Try

            If dms.get_data("Data", 3, 0, 0) = "" Then
                dms.set_data("Data", 3, 0, 0, dms.InputBox("Invoice No", "Invoice No", ""))
            End If

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dms.get_data("Data", 3, 0, 0))
            dms.set_data("tmp", 2, 0, 0, dmsuser.BranchNo)
            dms.set_data("tmp", 3, 0, 0, _Make)

            dms.set_record("tmp", dms.CallProg("WIN.IMPORT.DELIVERY.INVOICE", dms.get_record("tmp")))

            If dms.get_data("tmp", 1, 0, 0) = "0" Then ' Not Valid
                DmsMsgbox("Invalid Invoice No!", MsgBoxStyle.Exclamation, "Invoice Lookup")
                Return
            End If

            dms.set_data("Data", 2, 0, 0, dms.get_data("tmp", 2, 0, 0))
            dms.set_data("Data", 7, 0, 0, dms.get_datanumeric("tmp", 5, 0, 0))
            ' Field 6 holds the sum of the reply's fields 6 and 5, e.g. 20 and 100 give 120.
            dms.set_data("Data", 6, 0, 0, dms.get_datanumeric("tmp", 6, 0, 0) + dms.get_datanumeric("tmp", 5, 0, 0))
            dms.set_data("Data", 5, 0, 0, dms.get_datanumeric("tmp", 7, 0, 0))
            ' The invoice number typed in is replaced by the one the reply returns.
            dms.set_data("Data", 3, 0, 0, dms.get_data("tmp", 8, 0, 0))
            ' These three values feed checkVehicleCostByMake, which divides each by 100.
            dms.set_data("Data", 30, 1, 0, dms.get_datanumeric("tmp", 30, 1, 0))
            dms.set_data("Data", 30, 2, 0, dms.get_datanumeric("tmp", 30, 2, 0))
            dms.set_data("Data", 30, 3, 0, dms.get_datanumeric("tmp", 30, 3, 0))

        Catch ex As Exception

            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.lookupInvoice - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The "Expected Cost" values are summed over every row, and "To Post" is read from the last
    ''' row whose Line is "5".
    ''' </summary>
    Private Sub checkVehicleCostByMake()
        Try
            Dim ToPost As Double = 0
            Dim Cost As Double = 0
            Dim drow As DataRow
            Dim t As DataTable = dsVehicle.Tables("Vehicle")
            For Each drow In t.Rows
                Cost = Cost + drow("Expected Cost")
                If drow("Line") = "5" Then
                    ToPost = drow("To Post")
                End If

            Next

            ' Costs are filled in only when no row has a cost yet and an amount is waiting to
            ' post.
            If Cost = 0 And ToPost > 0 Then
                Dim v1 As Boolean = False
                For Each drow In t.Rows
                    If drow("Line") = "1" Then
                        Dim d As Double = dms.get_data("Data", 30, 1, 0)
                        ' Converts the stored value to a two-decimal amount, e.g. 12345 becomes
                        ' "123.45".
                        drow("Expected Cost") = Format(d / 100, "0.00")
                    End If
                    ' v1 limits this to the first row with Line "2"; later rows with that Line
                    ' keep their cost.
                    If drow("Line") = "2" And v1 = False Then
                        Dim d As Double = dms.get_data("Data", 30, 2, 0)
                        drow("Expected Cost") = Format(d / 100, "0.00")
                        v1 = True
                    End If
                    If drow("Line") = "4" Then
                        Dim d As Double = dms.get_data("Data", 30, 3, 0)
                        drow("Expected Cost") = Format(d / 100, "0.00")
                    End If

                    If drow("Line") = "5" Then
                        drow("To Post") = Format(0, "0.00")
                    End If

                Next

            End If
        Catch ex As Exception

            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.checkVehicleCostByMake - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#Region "Date Controls"

    Private Sub lblPaymentDueDate_Click(sender As Object, e As System.EventArgs) Handles lblPaymentDueDate.Click

    End Sub

    Private Sub txtPaymentDueDate_DmsUpdated() Handles txtPaymentDueDate.DmsUpdated


    End Sub

#End Region

    Private Sub txtInvoiceDate_DmsUpdated() Handles txtInvoiceDate.DmsUpdated
        ' An invoice date later than today's date is replaced with today's date.
        If dms.get_datanumeric("Data", 32, 0, 0) > DorleVo.clsDmsData.Date() Then
            DmsMsgbox("Future Dates not allowed!", MsgBoxStyle.Exclamation, "Vehicle Purchase Invoice")
            dms.set_data("Data", 32, 0, 0, DorleVo.clsDmsData.Date())
        End If
    End Sub

End Class
