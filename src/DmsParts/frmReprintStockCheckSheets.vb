' Reprints a chosen range of stock check sheets for the user's branch. The Print handler reads the
' first and last sheet numbers from the Reprint record and picks a portrait printer once. It then
' requests and prints each page in order.
Imports DorleVo.clsDmsData
Imports EvlaTo

Public Class frmReprintStockCheckSheets
    Inherits TalvoTia.frmDmsBase

    Private _Retail As Boolean
    Property Retail() As Boolean
        Get
            Return _Retail
        End Get
        Set(ByVal Value As Boolean)
            _Retail = Value
        End Set
    End Property

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            Dim oFrm As DmsForm = New DmsForm()

            dms.PleaseWait("Generating Stock Check Sheets")

            ' Select Printer
            oFrm.SelectPortraitReportPrinter()

            ' if first is > second, return, dont print
            If dms.datanumeric("Reprint", 1, 0, 0) > dms.datanumeric("Reprint", 2, 0, 0) Then
                dms.PleaseWaitClear()
                Exit Sub
            End If

            ' The range is inclusive: first 2 and last 4 prints sheets 2, 3 and 4.
            For i As Integer = CInt(dms.datanumeric("Reprint", 1, 0, 0)) To CInt(dms.datanumeric("Reprint", 2, 0, 0))

                ' Lets the wait message repaint between pages.
                System.Windows.Forms.Application.DoEvents()

                dms.PleaseWait("Printing Sheet " & i & " of " & dms.datanumeric("Reprint", 2, 0, 0))

                dms.data("StockCheck", 1, 0, 0) = dmsuser.BranchNo
                dms.data("StockCheck", 2, 0, 0) = i
                ' The host program builds one page from the branch and sheet number just stored.
                dms.record("Report") = dms.CallProg("WIN.PARTS.STOCK.TAKE.LIST.PAGE", dms.record("StockCheck"))

                Dim s As String
                ' Turns each AM separator into a carriage return so the report prints line by
                ' line.
                s = dms.record("Report").StringVal.Replace(AM, Chr(13))

                oFrm.PrintForm(oFrm.ConvertTxtToInvoiceForm(s, dmsuser.BranchNo))

                dms.PleaseWaitClear()

            Next

            dms.PleaseWaitClear()

            ' Reached only when every page has printed; after an error the form stays open for
            ' another try.
            Close()

        Catch ex As Exception
            WriteDiagnostics("frmReprintStockCheckSheets_btnPrint_Click - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            DmsMsgbox("Stock check sheets could not be printed: " & ex.Message, MsgBoxStyle.Exclamation, "Stock Check Sheets")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


End Class
