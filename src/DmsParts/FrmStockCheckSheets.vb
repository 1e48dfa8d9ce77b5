' Builds a list of bin locations, or departments in retail mode, for a stock check and prints the
' sheets for it. Load creates the working records "Bin" and "StockCheck", puts the user's branch
' in StockCheck field 1 and draws the grid. Add copies the chosen bin into StockCheck fields 2 and
' 3, and the grid is rebuilt from those fields after each change. Print sends StockCheck to a list
' program to get a sheet count, then calls a page program once per sheet and prints each returned
' page.
Imports DorleVo

Public Class frmStockCheckSheets
    Inherits TalvoTia.frmDmsBase

#Region "Public Properties"
    Dim _Retail As Boolean


    ''' <summary>
    ''' Setting the mode swaps the caption and which input is visible, then redraws the grid so its
    ''' column header matches the new mode.
    ''' </summary>
    Public Property Retail() As Boolean
        Get
            Return _Retail
        End Get
        Set(ByVal value As Boolean)

            _Retail = value
            If _Retail Then ' RETAIL
                Label2.Text = "Department"
                txtBin.Visible = False
                lblBin.Visible = False
                txtDepartment.Visible = True
                lblDepartment.Visible = True
            Else
                Label2.Text = "Bin Location"
                txtBin.Visible = True
                lblBin.Visible = True
                txtDepartment.Visible = False
                lblDepartment.Visible = False

            End If

            populatetable()

        End Set
    End Property

#End Region


    Private Sub frmStockCheckSheets_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("Bin")
            dms.CreateRecordOnly("StockCheck")
            ' The branch stays in field 1 so that both host programs called from Print receive it
            ' with the record.
            dms.set_data("StockCheck", clsDmsData.Fields.Fld01, 0, 0, dmsuser.BranchNo)

            populatetable()
        Catch ex As Exception
            WriteDiagnostics("frmStockCheckSheets_frmStockCheckSheets_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try

            ' An empty Bin field means no bin has been chosen, so the click does nothing.
            If dms.get_data("Bin", clsDmsData.Fields.Fld01, 0, 0) <> "" Then
                ' Position -1 adds a new entry; field 2 keeps the bin code, while field 3 keeps
                ' the text shown in the grid.
                dms.set_data("StockCheck", clsDmsData.Fields.Fld02, -1, 0, dms.get_data("Bin", clsDmsData.Fields.Fld01, 0, 0))
                If Retail Then ' Retail so bin will be dept
                    dms.set_data("StockCheck", clsDmsData.Fields.Fld03, -1, 0, txtDepartment.SelectedText) ' just for listing on the sheet not check against bin record labels
                Else
                    dms.set_data("StockCheck", clsDmsData.Fields.Fld03, -1, 0, dms.get_data("Bin", clsDmsData.Fields.Fld01, 0, 0))
                End If
                populatetable()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmStockCheckSheets_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from nothing each time, so it always reflects the current StockCheck
    ''' record.
    ''' </summary>
    Private Sub populatetable()
        Try

            With DmsTable1
                .ClearTable()
                .Cols = 1
                If Retail Then ' means  show depts
                    .ColHeaderDesc(1) = "Departments to Check"
                Else
                    .ColHeaderDesc(1) = "Bin Locations to Check"
                End If
                .ColWidth(1) = 200
                ' With no first entry in field 2, a single "Full Stock Check" row is shown in
                ' place of a list.
                If dms.get_data("StockCheck", clsDmsData.Fields.Fld02, 0, 0) = "" Then
                    .AddRow(New String() {"Full Stock Check"}, False, False)
                End If
                ' Entries are read from position 1 up to the count of field 2 values; after two
                ' adds, the grid shows the two field 3 texts in the order they were added.
                For rows As Integer = 1 To dms.get_Dcount("StockCheck", clsDmsData.Fields.Fld02, 0)
                    .AddRow(New String() {dms.get_data("StockCheck", clsDmsData.Fields.Fld03, rows, 0)}, False, False)
                Next

            End With

        Catch ex As Exception
            WriteDiagnostics("frmStockCheckSheets_populatetable - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try

            Dim PrintForm As EvlaTo.DmsForm = New EvlaTo.DmsForm()


            PrintForm.SelectPortraitReportPrinter()
            dms.PleaseWait("Generating Stock Check Sheets")
            dms.CreateRecordOnly("Report")

            dms.set_record("Report", dms.CallProg("WIN.PARTS.STOCK.TAKE.LIST", dms.get_record("StockCheck")))

            Dim sLine As String
            ' Field 1 of the returned record is the number of sheets; a value of 3 makes three
            ' passes of the loop below.
            Dim SheetCount As Integer = CInt(dms.get_datanumeric("Report", clsDmsData.Fields.Fld01, 0, 0))


            For PosA As Integer = 1 To SheetCount

                ' Lets the wait message repaint between sheets.
                System.Windows.Forms.Application.DoEvents()
                dms.PleaseWait("Printing Sheet " & PosA & " of " & SheetCount)
                ' Before each page call, field 1 is set again to the branch and the first value of
                ' field 2 to the sheet number, so the page program knows which page to build.
                dms.set_data("StockCheck", clsDmsData.Fields.Fld01, 0, 0, dmsuser.BranchNo)
                dms.set_data("StockCheck", clsDmsData.Fields.Fld02, 0, 0, PosA)
                dms.set_record("Report", dms.CallProg("WIN.PARTS.STOCK.TAKE.LIST.PAGE", dms.get_record("StockCheck")))

                ' Field marks become carriage returns so the page text prints as separate lines.
                sLine = dms.get_record("Report").StringVal.Replace(clsDmsData.AM, vbCr)

                PrintForm.PrintForm(PrintForm.ConvertTxtToInvoiceForm(sLine, dmsuser.BranchNo))
                dms.PleaseWaitClear()
            Next


            dms.PleaseWaitClear()
            ' The form closes only after every sheet has printed; on an error the wait message is
            ' cleared, a message is shown and the form stays open.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmStockCheckSheets_btnPrint_Click - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Stock check sheets could not be printed: " & ex.Message, MsgBoxStyle.Exclamation, "Stock Check Sheets")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDepartment.Click

    End Sub
End Class
