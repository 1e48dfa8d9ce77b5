' Raises an invoice or credit note for a job card, can show a pro forma first, and then prints or
' emails the documents that result. The constructor loads the job into the dms working record
' "Jobcard". Load fills a scratch record "extra" with next MOT, service and PMI values. InvoiceJob
' or BtnProForma_Click then writes those values back into the job card and sends it to the host
' program WIN.WORKS.COSTING. The "Result" record it returns holds invoice numbers and email
' addresses by slot, and it feeds PopulateInvoices, printing and emailing. In view-only mode the
' constructor builds "Result" itself from the job card and shows the invoice grid straight away.
Imports DorleVo
Imports EvlaTo
Imports DmsObjects
Imports PrideRel
Imports Navigator.Core.Common
Imports Navigator.Core.Common.Helpers
Imports System.ComponentModel
Imports TalvoTia

Public Class frmCreateInvoice

#Region "Declarations"

    ''' <summary>
    ''' Set only by the two-argument constructor. When True, Load stops after the PMI block, so the
    ''' credit wording, the VHC default and the authority prompt are all skipped.
    ''' </summary>
    Private _copyInvoiceFlag As Boolean = False
    Private _pmiJob As Boolean = False
    ''' <summary>
    ''' Parsed from job field 203 in Load, and 0 when that field is blank or not a whole number.
    ''' InvoiceJob adds to it when it writes field 203 back.
    ''' </summary>
    Private _lastPMI As Long = 0
    ''' <summary>
    ''' Default view of the "Data" table that the grid is bound to. Ticks edited in the grid's
    ''' Print? column land in the same rows that BtnPrint_Click reads from _dsInvoices.
    ''' </summary>
    Private _dvInvoices As DataView
    Private ReadOnly _dsInvoices As New DataSet


    ''' <summary>
    ''' Copies the caller's job card into the "Jobcard" working record, which every other member
    ''' reads and writes through dms. The record is created before set_record fills it.
    ''' </summary>
    Public Sub New(jobcard As DynamicArray)
        InitializeComponent()
        dms.CreateRecordOnly("Jobcard")
        dms.set_record("Jobcard", jobcard)
    End Sub

    ''' <summary>
    ''' View-only mode. Nothing is costed; "Result" is built in the shape the rest of the form
    ''' reads: field 1 "1", invoice numbers in field 2 and email addresses in field 3, each by slot.
    ''' </summary>
    Public Sub New(jobcard As DynamicArray, copyInvoiceOnlyFlag As Boolean)
        InitializeComponent()
        dms.CreateRecordOnly("Jobcard")
        dms.set_record("Jobcard", jobcard)
        _copyInvoiceFlag = copyInvoiceOnlyFlag
        If copyInvoiceOnlyFlag Then
            Me.Text = "View Invoices"
            dms.CreateRecordOnly("Result")
            dms.set_data("Result", 1, 0, 0, "1")
            ' Each value of job field 130 goes into the same slot of Result field 2, and the slot
            ' number picks the label in PopulateInvoices, so slot 2 shows as "Warranty". The email
            ' address from job field 73 value 3 is copied into a slot only when Result field 1 at
            ' that slot reads "1".
            For cnt = 1 To dms.get_Dcount("Jobcard", 130, 0)
                dms.set_data("Result", 2, cnt, 0, dms.get_data("Jobcard", 130, cnt, 0))
                If dms.get_data("Result", 1, cnt, 0) = "1" Then dms.set_data("Result", 3, cnt, 0, dms.get_data("Jobcard", 73, 3, 0))
            Next
            PopulateInvoices()
            ' Invoicing is disabled, so in this mode the form only views, prints and emails the
            ' invoices that already exist.
            btnInvoice.Enabled = False
            btnProForma.Enabled = False
        End If
    End Sub

#End Region


#Region "Form Events"

    ''' <summary>
    ''' Load prepares the "extra" values and the controls. Any exception is only logged, the form
    ''' stays open, and the controls are still refreshed afterwards.
    ''' </summary>
    Private Sub FrmCreateInvoice_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            SetPrintVhcVisibility()

            ' "extra" must exist before CheckNextMotService fills its fields 1 to 3 and the PMI
            ' block fills fields 4 and 5. InvoiceJob and BtnProForma_Click later copy these fields
            ' into the job card.
            dms.CreateRecordOnly("extra")
            CheckNextMotService()
            ' Check whether it is PMI Job......
            If dms.get_data("Jobcard", 198, 0, 0) = "" Then
                _pmiJob = False
            Else
                _pmiJob = True
            End If
            WriteDiagnostics("Job Invoice, is PMI = " & _pmiJob.ToString, Nothing)
            If _pmiJob Then
                Try
                    ' Long.Parse throws on blank or non-numeric text, and the Catch turns that
                    ' case into 0.
                    _lastPMI = Long.Parse(dms.get_data("Jobcard", 203, 0, 0))
                Catch
                    _lastPMI = 0
                End Try
                Dim pmiInterval As Long = 0
                Try
                    pmiInterval = Long.Parse(dms.get_data("Jobcard", 205, 0, 0))
                Catch
                    pmiInterval = 0
                End Try
                ' Field 4 becomes the last value plus fourteen times the interval. For example,
                ' last 1000 and interval 6 give 1084, and a blank interval leaves 1000.
                dms.set_data("extra", 4, 0, 0, _lastPMI + (pmiInterval * 14))
                dms.set_data("extra", 5, 0, 0, dms.get_data("Jobcard", 205, 0, 0))

                ' The label shows the interval only when it is numeric. A blank or text value
                ' leaves the designer text in place.
                If dms.get_data("extra", 5, 0, 0) <> "" AndAlso IsNumeric(dms.get_data("extra", 5, 0, 0)) Then
                    lblPMI.Text = dms.get_data("extra", 5, 0, 0)
                End If
            End If
            If _copyInvoiceFlag Then Exit Sub
            ' A non-blank field 258 ticks the VHC box by default. The same value is the page that
            ' printing and emailing turn into the health check report.
            If dms.get_data("Jobcard", 258, 0, 0) <> "" Then
                ChkIncludeVhc.Checked = True
            End If
            CheckOkForInvoice()
            ' VIEW.TAX ?
            If dms.get_data("Jobcard", 51, 2, 0) = "20" And dms.get_data("Jobcard", 51, 4, 0) <> "" Then
                If dms.InputBox("Authority Code (8)", "Authority required to Unrelease Job", True, "", False) <> dms.get_data("Jobcard", 51, 4, 0) Then
                    clsDmsData.DmsMsgbox("Invalid Authority Code!", MsgBoxStyle.Exclamation, "Authority Invalid")
                    Me.Close()
                End If
            End If

        Catch ex As Exception
            WriteDiagnostics("frmCreateInvoice.vb_frmCreateInvoice_Load - Error: " & ex.Message, Nothing)
        End Try

        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' The box is hidden only when neither licence is held; holding either one keeps it visible.
    ''' </summary>
    Private Sub SetPrintVhcVisibility()
        If Not dms.hasLicence("AUTOVHCV3") And Not dms.hasLicence("NAVIGATORVHC") Then
            ChkIncludeVhc.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Seeds "extra" fields 1 to 3 from job fields 201, 147 and 91. It then scans the job lines for
    ''' "Due for MOT" and "Due for Service" entries that are flagged "1", overwriting the next MOT
    ''' date or filling the on-screen service date.
    ''' </summary>
    Private Sub CheckNextMotService()
        ' Reads or creates the branch parameter record that the service-date rule below depends
        ' on.
        dms.createrecord("ServiceDateParams", "PARAMETERS", "CUSTOM.SERVICE.DATE." & dmsuser.BranchNo, clsDmsData.ReadAction.ReadOrCreate)
        dms.set_data("extra", 1, 0, 0, dms.get_data("Jobcard", 201, 0, 0))
        dms.set_data("extra", 2, 0, 0, dms.get_data("Jobcard", 147, 0, 0))
        dms.set_data("extra", 3, 0, 0, dms.get_data("Jobcard", 91, 0, 0))

        ' The outer loop runs over the values of field 8. The inner loop runs to one past that
        ' value's subvalue count, and each pass tests field 55 at that subvalue position.
        For Outer = 1 To dms.get_Dcount("jobCard", 8, 0)
            For index = 1 To dms.get_Dcount("jobCard", 8, Outer) + 1
                If dms.get_data("JobCard", 5, Outer, 0) = "Due for MOT" And dms.get_data("JobCard", 55, Outer, index) = "1" Then
                    dms.CreateRecordOnly("MotDate")
                    dms.set_data("MotDate", 1, 0, 0, dms.get_data("Jobcard", 1, 0, 0))
                    ' The host program receives a record carrying job field 1 and returns one
                    ' whose field 1 replaces "extra" field 2 as the next MOT date.
                    dms.set_record("MotDate", dms.CallProg("WIN.CALCULATE.NEXT.MOT", dms.get_record("MotDate")))
                    dms.set_data("extra", 2, 0, 0, dms.get_data("MotDate", 1, 0, 0))
                End If

                ' The service date defaults to one year from today. When parameter field 1 is "1",
                ' it is today plus field 3 months and field 2 years, so 0 and 6 give six months. A
                ' blank field there counts as 0.
                If dms.get_data("JobCard", 5, Outer, 0) = "Due for Service" And dms.get_data("JobCard", 55, Outer, index) = "1" Then
                    Dim fullYear As Date = DateTime.Now
                    Dim ServiceDate As String
                    fullYear = fullYear.AddYears(1)
                    ServiceDate = fullYear.ToShortDateString
                    If dms.get_data("ServiceDateParams", 1, 0, 0) = "1" Then
                        fullYear = DateTime.Now
                        fullYear = fullYear.AddMonths(CInt(Val(dms.get_data("ServiceDateParams", 3, 0, 0))))
                        fullYear = fullYear.AddYears(CInt(Val(dms.get_data("ServiceDateParams", 2, 0, 0))))
                        ServiceDate = fullYear.ToShortDateString
                    End If
                    DmsTextBox1.Text = ServiceDate
                End If
            Next
        Next
        ' When field 217 is "0" the date is labelled as MOT and "extra" field 2 is kept. Otherwise
        ' field 218 replaces it and the label reads VOSA. InvoiceJob uses the same test to choose
        ' between fields 122 and 218.
        If dms.get_data("Jobcard", 217, 0, 0) = "0" Then
            Label2.Text = "Next MOT"
        Else
            dms.set_data("extra", 2, 0, 0, dms.get_data("Jobcard", 218, 0, 0))
            Label2.Text = "Next VOSA"
        End If

    End Sub

    ''' <summary>
    ''' Returns the current working job card, so a caller sees any fields this form has changed,
    ''' such as 112, 203 or 259.
    ''' </summary>
    Public ReadOnly Property Jobcard As DynamicArray
        Get
            Jobcard = dms.get_record("Jobcard")
        End Get
    End Property

    ''' <summary>
    ''' Refuses to invoice while job field 97 is non-blank, and names the technician taken from
    ''' value 2 of that field.
    ''' </summary>
    Private Sub BtnInvoice_Click(sender As Object, e As EventArgs) Handles btnInvoice.Click
        Try
            If dms.get_data("Jobcard", 97, 0, 0) <> "" Then
                clsDmsData.DmsMsgbox("Job cannot be invoiced. Technician " & dms.get_data("Jobcard", 97, 2, 0) & " clocked to job.", MsgBoxStyle.OkOnly, Nothing)
                Exit Sub
            End If

        Catch ex As Exception
            WriteDiagnostics("frmCreateInvoice.vb_btnInvoice_Click - Error: " & ex.Message, Nothing)
        End Try
        ' If the clock-on check itself throws, the error is only logged and invoicing still goes
        ' ahead.
        InvoiceJob()
        ' InvoiceJob is an Async Sub, so control comes back here at its first Await, not when it
        ' finishes.
    End Sub

    ''' <summary>
    ''' Returns True without prompting unless field 112 is "1" (a normal invoice from InvoiceJob)
    ''' and the job has a warranty ledger. In that case, cancelling the dialog returns False and
    ''' InvoiceJob stops before costing. An error is logged and True is returned, so invoicing
    ''' continues.
    ''' </summary>
    Private Function AskForWarrantyCompany() As Boolean
        Try
            If dms.get_data("Jobcard", 112, 0, 0) <> "1" Then Return True
            If JobHasWarrantyLedger() = False Then Return True

            ' The dialog starts from the company already in field 259, and OK writes the chosen
            ' company back to that field.
            Using frm As New frmWarrantyCompany(dms.get_data("Jobcard", 259, 0, 0))
                frm.ShowDialog(Me)
                If frm.DialogResult <> DialogResult.OK Then Return False

                dms.set_data("Jobcard", 259, 0, 0, frm.WarrantyCompany)
            End Using
        Catch ex As Exception

            WriteDiagnostics("frmCreateInvoice.vb_AskForWarrantyCompany - Error: " & ex.Message, Nothing)
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Ledger types 2, 14 and 15 are the slots that PopulateInvoices labels Warranty, Customer
    ''' Services and Warranty - Service &amp; Maintenance.
    ''' </summary>
    Private Function JobHasWarrantyLedger() As Boolean
        For index = 1 To dms.get_Dcount("Jobcard", 101, 0)
            Dim ledgerType = dms.get_data("Jobcard", 101, index, 0)
            If ledgerType = "2" OrElse ledgerType = "14" OrElse ledgerType = "15" Then Return True
        Next

        Return False
    End Function

    ''' <summary>
    ''' Builds one grid row for each non-blank slot of Result field 2, labelled by slot number, and
    ''' adds an extra row for a warranty report. Every row starts ticked for printing.
    ''' </summary>
    Private Sub PopulateInvoices()
        Try
            Dim lineCount As Integer
            lineCount = dms.get_Dcount("Result", 2, 0)
            ' DataSet throws when a table named "Data" already exists, so a second call ends in
            ' the Catch and leaves the grid unchanged.
            Dim dataTable As DataTable = _dsInvoices.Tables.Add("Data")

            dataTable.Columns.Add("Invoice_To", GetType(String))
            dataTable.Columns.Add("Invoice_No", GetType(String))
            dataTable.Columns.Add("Email", GetType(String))
            dataTable.Columns.Add("Print?", GetType(Boolean))
            dataTable.AcceptChanges()

            Dim dRow As DataRow
            Dim index As Integer

            Dim hasEmail = False
            For index = 1 To lineCount
                If dms.get_data("Result", 2, index, 0) <> "" Then
                    dRow = dataTable.NewRow
                    ' The integer slot is compared with string cases through VB conversion. Slot
                    ' 7, and any slot above 8 other than 14 and 15, falls to Case Else and is
                    ' labelled like slot 8.
                    Select Case index
                        Case "1"
                            dRow("Invoice_To") = "Customer"
                        Case "2"
                            dRow("Invoice_To") = "Warranty"
                        Case "3"
                            dRow("Invoice_To") = "Internal"
                        Case "4"
                            dRow("Invoice_To") = "Sales Department"
                        Case "5"
                            dRow("Invoice_To") = "Insurance"
                        Case "6"
                            dRow("Invoice_To") = "Lease Co"
                        Case "8"
                            dRow("Invoice_To") = "Other Account"
                        Case "14"
                            dRow("Invoice_To") = "Customer Services"
                        Case "15"
                            dRow("Invoice_To") = "Warranty - Service & Maintenance"
                        Case Else
                            dRow("Invoice_To") = "Other Account"
                    End Select
                    dRow("Invoice_No") = dms.get_data("Result", 2, index, 0)
                    dRow("Email") = dms.get_data("Result", 3, index, 0)
                    ' The Email button is enabled only when at least one listed slot has an
                    ' address.
                    If dms.get_data("Result", 3, index, 0) <> "" Then hasEmail = True
                    dRow("Print?") = True
                    dataTable.Rows.Add(dRow)
                End If
            Next
            ' The warranty report row uses the slot 2 number when present and the slot 14 number
            ' otherwise. With slot 2 blank and slot 14 set, the report is fetched for the slot 14
            ' invoice.
            If dms.get_data("Result", 2, 2, 0) <> "" Or dms.get_data("Result", 2, 14, 0) <> "" Then
                dRow = dataTable.NewRow
                dRow("Invoice_To") = "Customer Warranty Report"
                dRow("Invoice_No") = If(dms.get_data("Result", 2, 2, 0) <> "", dms.get_data("Result", 2, 2, 0), dms.get_data("Result", 2, 14, 0))
                dRow("Email") = ""
                dRow("Print?") = True
                dataTable.Rows.Add(dRow)
            End If

            _dvInvoices = _dsInvoices.Tables("Data").DefaultView
            With RptInvoices
                .DataSource = _dvInvoices
                .DataMember = "Data"
                ' Widths and editability are set by position and follow the Columns.Add order
                ' above. This leaves only Print? editable.
                .Splits(0).DisplayColumns(0).Width = 80
                .Splits(0).DisplayColumns(1).Width = 80
                .Splits(0).DisplayColumns(2).Width = 180
                .Splits(0).DisplayColumns(3).Width = 80
                .EditColumn(0, False)
                .EditColumn(1, False)
                .EditColumn(2, False)
                .EditColumn(3, True)
            End With
            btnPrint.Enabled = True
            btnEmail.Enabled = hasEmail
        Catch ex As Exception
            WriteDiagnostics("frmCreateInvoice.vb_PopulateInvoices - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Renders each page of the invoice document to bytes and writes them to the server images
    ''' folder as works_invoice_&lt;inv&gt;_page_&lt;n&gt;.png, numbered from 1. InvoiceJob ignores
    ''' the return value.
    ''' </summary>
    Private Function down(inv As Object) As Object
        Dim imageByteArrays As List(Of Byte()) = (New Functions()).DocumentToByteArrays("INVOICE", inv, dmsuser.BranchNo, 23)
        Dim pageNumber = 1
        For Each bytes As Byte() In imageByteArrays
            Dim invoicePage As String = FolderHelper.CombinedPath(FolderHelper.ServerImagesDirectory, "works_invoice_" & inv & "_page_" & pageNumber & ".png")
            dms.WriteFile(invoicePage, bytes)

            pageNumber += 1
        Next
    End Function

    ''' <summary>
    ''' A value of 10 or more in field 51 value 2 switches the form to credit wording, the same
    ''' threshold that InvoiceJob and BtnProForma_Click test. A blank or non-numeric status makes
    ''' the comparison throw, and the Catch only logs it.
    ''' </summary>
    Private Sub CheckOkForInvoice()
        Try
            If dms.get_data("Jobcard", 51, 2, 0) >= 10 Then
                btnInvoice.Text = "Credit"
                Me.Text = "Raise Credit Note"
            End If
        Catch ex As Exception
            WriteDiagnostics("frmCreateInvoice.vb_CheckOkForInvoice - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the job card as InvoiceJob does but sets field 112 to 2, and for credits it returns
    ''' at once. After costing it shows the pro forma. Choosing Invoice there runs the invoice
    ''' button on the same job card; otherwise the form closes.
    ''' </summary>
    Private Sub BtnProForma_Click(sender As Object, e As EventArgs) Handles btnProForma.Click
        Try
            dms.CreateRecordOnly("Result")
            If dms.get_data("Jobcard", 51, 2, 0) >= 10 Then Exit Sub
            dms.set_data("Jobcard", 112, 0, 0, 2)
            ' A type "1" ledger is priced from field 99 value 1 or value 2, depending on whether
            ' field 115 is "1" or "2", and any other field 115 value leaves it unchanged. A type
            ' "6" ledger always takes value 3. InvoiceJob repeats this loop.
            For index = 1 To dms.get_Dcount("Jobcard", 101, 0)

                Select Case dms.get_data("Jobcard", 101, index, 0)
                    Case "1"
                        If dms.get_data("Jobcard", 115, 0, 0) = "1" Then dms.set_data("Jobcard", 102, index, 0, dms.get_data("Jobcard", 99, 1, 0))
                        If dms.get_data("Jobcard", 115, 0, 0) = "2" Then dms.set_data("Jobcard", 102, index, 0, dms.get_data("Jobcard", 99, 2, 0))

                    Case "6"
                        dms.set_data("Jobcard", 102, index, 0, dms.get_data("Jobcard", 99, 3, 0))
                End Select
            Next index

            dms.set_data("Jobcard", 91, 0, 0, dms.get_data("extra", 3, 0, 0))
            dms.set_data("Jobcard", 121, 0, 0, dms.get_data("extra", 1, 0, 0))
            dms.set_data("Jobcard", 122, 0, 0, dms.get_data("extra", 2, 0, 0))
            ' Here field 203 receives the current date from clsDmsData.Date(), and field 122 takes
            ' "extra" field 2 without the field 217 test.
            dms.set_data("Jobcard", 203, 0, 0, clsDmsData.Date())
            dms.set_data("Jobcard", 204, 0, 0, dms.get_data("extra", 4, 0, 0))
            dms.set_data("Jobcard", 205, 0, 0, dms.get_data("extra", 5, 0, 0))

            ' WIN.WORKS.COSTING returns a record whose field 1 is "1" on success. Any other value
            ' means field 2 carries the message shown to the user.
            dms.set_record("Result", dms.CallProg("WIN.WORKS.COSTING", dms.get_record("Jobcard")))
            If dms.get_data("Result", 1, 0, 0) <> "1" Then
                clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.OkOnly, Nothing)
                Exit Sub
            End If

            Using frm As New frmViewProforma(dms.get_record("JobCard"), dms.get_record("Result"))
                frm.ShowDialog()

                If frm.InvoiceClicked Then
                    ' PerformClick goes through BtnInvoice_Click, so the clock-on check still
                    ' applies. The form then stays open to show the invoice grid.
                    btnInvoice.PerformClick()
                    Exit Sub
                End If
            End Using

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmCreateInvoice.vb_btnProForma_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub EmailInvoice(invoiceNo As String)
    End Sub


    ''' <summary>
    ''' Fetches the invoice document whose number is in column 1 (Invoice_No) of the chosen row. It
    ''' passes the same branch and trailing arguments as printing, except that the third argument is
    ''' True.
    ''' </summary>
    Private Sub RptInvoices_RowSelected(rowNo As Integer) Handles RptInvoices.RowSelected2
        Try
            ' Download the doc
            Dim invoiceNo As Object = RptInvoices.Item(rowNo, 1)
            Dim docFunctions As New Functions()
            docFunctions.GetDocument("INVOICE", invoiceNo, True, dmsuser.BranchNo, False, 5, 1, True)
        Catch ex As Exception
            WriteDiagnostics("frmCreateInvoice.vb_rptInvoices_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Prints each ticked row, as a warranty report or as an invoice. Then, if the box is ticked,
    ''' it prints the VHC report from a stored PDF (field 235) or a web page (field 258).
    ''' </summary>
    Private Async Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            dms.PleaseWait("Printing Invoices")
            Dim dr As DataRow
            Dim invoice As String
            Dim docFunctions As New Functions()
            For Each dr In _dsInvoices.Tables("Data").Rows
                If dr("Print?") = True Then
                    If dr("Invoice_To") = "Customer Warranty Report" Then
                        Dim warrantyInvoice = CStr(dr("Invoice_No"))
                        docFunctions.GetDocument("WARRANTY_REPORT", warrantyInvoice, False, dmsuser.BranchNo, False, 5, 1, True)
                    Else
                        invoice = dr("Invoice_No")
                        docFunctions.GetDocument("INVOICE", invoice, False, dmsuser.BranchNo, False, 5, 1, True)

                        ' Print VHC ( Based On user choice )
                        If (Not dms.get_data("JobCard", 226, 0, 0).IsNullOrEmpty() And (dms.get_data("JobCard", 258, 0, 0) = "")) Then
                            docFunctions.GetDocument("VEHICLEHEALTHCHECK", dms.get_data("JobCard", 47, 0, 0), False, dmsuser.BranchNo, False, 5, 1, True)
                        End If
                    End If
                End If
            Next

            ' The blank and non-blank tests on field 258 make these two branches exclusive, so at
            ' most one VHC print follows the loop.
            If dms.get_data("JobCard", 235, 0, 0) <> "" And dms.get_data("JobCard", 258, 0, 0) = "" And ChkIncludeVhc.Checked Then
                DmsForm.printPdfInBAckground(dms.get_data("JobCard", 235, 0, 0))
            End If

            If dms.get_data("JobCard", 258, 0, 0) <> "" And ChkIncludeVhc.Checked Then
                Await DmsForm.PrintHtmlInBackground(dms.get_data("JobCard", 258, 0, 0))

            End If

        Catch ex As Exception
            WriteDiagnostics("frmCreateInvoice.vb_btnPrint_Click - Error: " & ex.Message, Nothing)
        End Try
        ' Errors are only logged. The wait message is cleared and the form closes whether or not
        ' printing finished.
        dms.PleaseWaitClear()
        Me.Close()

    End Sub

    ''' <summary>
    ''' For each Result slot that has both an invoice number and an address, builds a body from the
    ''' branch template and sends the invoice, either alone or together with the VHC report. A
    ''' failed slot is logged and the loop moves on to the next one.
    ''' </summary>
    Private Async Sub BtnEmail_Click(sender As Object, e As EventArgs) Handles btnEmail.Click
        Dim linecount As Integer
        Dim allSent As Boolean = True
        Try
            ' Check if one or more invoices should be
            ' Send an email for each invoice or a mail with 2 invoices 
            ' Attach to the e mail and send..
            linecount = dms.get_Dcount("Result", 2, 0)
            ' Read, not ReadOrCreate, so the branch template record is only loaded and never
            ' created here.
            dms.createrecord("EmailText", "PARAMETERS", "SERVICE.INV.TEXT." & dmsuser.BranchNo, clsDmsData.ReadAction.Read)
            For counter As Integer = 1 To linecount

                If dms.get_data("Result", 2, counter, 0) = "" Then Continue For
                If dms.get_data("Result", 3, counter, 0) = "" Then Continue For
                Dim regNo As String = dms.get_data("JobCard", 47, 0, 0)

                ' A payment link is generated for each slot from the job's registration and is
                ' placed in field 4 of the record sent to EMAIL.SMS.BODY.CHANGE.
                Dim buttonLink = (New DmsPaymentSenseEmail(regNo, dmsuser.BranchNo, 1)).GenerateEmailLink

                dms.CreateRecordOnly("emailTmp")
                dms.CreateRecordOnly("emailBody")
                ' VM marks in the template and in the returned body are replaced with CRLF, so
                ' multi-value lines become line breaks in the email.
                dms.set_data("emailTmp", 1, 0, 0, dms.get_data("EmailText", 1, 0, 0).Replace(clsDmsData.VM, vbCrLf))
                dms.set_data("emailTmp", 2, 0, 0, 2)
                dms.set_data("emailTmp", 3, 1, 0, dms.get_data("JobCard", 47, 0, 0))
                dms.set_data("emailTmp", 3, 2, 0, dms.get_data("Result", 2, counter, 0))
                dms.set_data("emailTmp", 3, 3, 0, dmsuser.StaffNo)
                dms.set_data("emailTmp", 4, 0, 0, buttonLink)
                dms.set_record("emailBody", dms.CallProg("EMAIL.SMS.BODY.CHANGE", dms.get_record("emailTmp")))
                Try
                    Dim sDocType As String = "INVOICE"
                    Dim sDocNo As String = "Invoice No : "
                    Dim dmsfunction As New Functions
                    DmsObjects.User.Diag.ShowMsg("Sending email of invoice : " & dms.get_data("Result", 2, counter, 0) & " to " & dms.get_data("Result", 3, counter, 0))
                    ' The invoice goes alone only when field 226 is blank and the box is unticked;
                    ' otherwise the VHC report is attached. In both paths the document id is the
                    ' invoice number with "X" appended.
                    If dms.get_data("JobCard", 226, 0, 0).IsNullOrEmpty() AndAlso Not ChkIncludeVhc.Checked Then
                        dmsfunction.EmailDocument(sDocType, dms.get_data("Result", 2, counter, 0) & "X", dmsuser.BranchNo,
                                                    dms.get_data("Result", 3, counter, 0), sDocNo & dms.get_data("Result", 2, counter, 0), dms.get_data("emailBody", 1, 0, 0).Replace(clsDmsData.VM, vbCrLf), True, "")

                    Else

                        'get multiple documents
                        Dim documents = Await BuildMultiDocumentsParameters(counter)
                        Try
                            Await dmsfunction.EmailMultiDocument(documents, dms.get_data("Result", 3, counter, 0),
                                                      String.Format("Invoice No : {0} and vehicle health check report", dms.get_data("Result", 2, counter, 0)),
                                                      dms.get_data("emailBody", 1, 0, 0).Replace(clsDmsData.VM, vbCrLf), "", True)
                        Finally
                            ' Finally removes any temporary PDF even when sending throws, before
                            ' the outer Catch records the failure.
                            DeleteTemporaryPdfs(documents)
                        End Try

                    End If
                Catch ex As Exception
                    WriteDiagnostics(String.Format("frmCreateInvoice_BtnEmail_Click - Error: {0}", ex.Message), Nothing)
                    ' A failed slot makes the summary message report failure, even when the other
                    ' slots were sent.
                    allSent = False
                End Try
            Next
            If allSent Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Invoice(s) sent successfully!", "Email Sent", MessageBoxButtons.OK)
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show("One or more invoices could not be sent.", "Email Failed", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmCreateInvoice.vb_btnEmail_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' The parameter is a slot index into Result field 2, not an invoice number. The list always
    ''' starts with the invoice, followed by either a PDF of the field 258 page or the health check
    ''' document for the registration in field 47.
    ''' </summary>
    Private Async Function BuildMultiDocumentsParameters(invoiceNo As Integer) As Task(Of List(Of EmailDocumentParameters))

        Dim emailList As New List(Of EmailDocumentParameters)
        emailList.Add(New EmailDocumentParameters() With {.Type = "INVOICE", .Id = $"{dms.get_data("Result", 2, invoiceNo, 0)}X", .BranchNumber = dmsuser.BranchNo})

        If (dms.get_data("JobCard", 258, 0, 0) <> "") Then
            ' GetTempFileName creates an empty placeholder. The PDF is written to that name plus
            ' ".pdf", and the placeholder is deleted once the download completes.
            Dim tempFile As String = System.IO.Path.GetTempFileName()
            Dim reportPath As String = String.Concat(tempFile, ".pdf")
            Await dms.DownloadWebPageAsPdf(dms.get_data("JobCard", 258, 0, 0), reportPath, True)
            System.IO.File.Delete(tempFile)
            emailList.Add(New EmailDocumentParameters() With {.Type = "PDF", .Id = reportPath, .BranchNumber = dmsuser.BranchNo})
        Else
            emailList.Add(New EmailDocumentParameters() With {.Type = "VEHICLEHEALTHCHECK", .Id = dms.get_data("JobCard", 47, 0, 0), .BranchNumber = dmsuser.BranchNo})
        End If

        Return emailList

    End Function

    ''' <summary>
    ''' Deletes only "PDF" entries, which are the files BuildMultiDocumentsParameters wrote. A
    ''' failed delete is logged and the loop continues.
    ''' </summary>
    Private Sub DeleteTemporaryPdfs(documents As List(Of EmailDocumentParameters))
        For Each doc In documents
            If doc.Type = "PDF" Then
                Try
                    System.IO.File.Delete(CStr(doc.Id))
                Catch ex As Exception
                    WriteDiagnostics("frmCreateInvoice.vb_DeleteTemporaryPdfs - Error: " & ex.Message, Nothing)
                End Try
            End If
        Next
    End Sub

#End Region

#Region "Functions / Subs"

    ''' <summary>
    ''' Marks the job as an invoice or a credit and prices the ledgers. It copies the "extra" values
    ''' into the job card, runs the licence, card-refund and warranty prompts, and then costs the
    ''' job. On success it swaps the invoice buttons for the invoice grid. Any prompt refused or
    ''' failed exits before WIN.WORKS.COSTING runs.
    ''' </summary>
    Public Async Sub InvoiceJob()
        Try

            dms.CreateRecordOnly("Result")
            ' For a credit (status 10 or more), field 100 value 2 is set to "1" and field 112 to
            ' "0". For a normal invoice, field 112 is set to 1, which AskForWarrantyCompany and
            ' the licence check below rely on.
            If dms.get_data("Jobcard", 51, 2, 0) >= 10 Then
                dms.set_data("Jobcard", 100, 2, 0, "1")
                dms.set_data("Jobcard", 112, 0, 0, "0")
            Else
                dms.set_data("Jobcard", 112, 0, 0, 1)
            End If

            For index = 1 To dms.get_Dcount("Jobcard", 101, 0)

                Select Case dms.get_data("Jobcard", 101, index, 0)
                    Case "1"
                        If dms.get_data("Jobcard", 115, 0, 0) = "1" Then dms.set_data("Jobcard", 102, index, 0, dms.get_data("Jobcard", 99, 1, 0))
                        If dms.get_data("Jobcard", 115, 0, 0) = "2" Then dms.set_data("Jobcard", 102, index, 0, dms.get_data("Jobcard", 99, 2, 0))

                    Case "6"
                        dms.set_data("Jobcard", 102, index, 0, dms.get_data("Jobcard", 99, 3, 0))
                End Select

            Next index

            ' Records the current user's staff number on the job in field 37.
            dms.set_data("Jobcard", 37, 0, 0, dmsuser.StaffNo)

            ' Uses the same field 217 test as CheckNextMotService. The date goes to field 122 for
            ' MOT or to field 218 for VOSA, and the other field is set to "0".
            If dms.get_data("Jobcard", 217, 0, 0) = "0" Then
                dms.set_data("Jobcard", 122, 0, 0, dms.get_data("extra", 2, 0, 0))
                dms.set_data("Jobcard", 218, 0, 0, "0")
            Else
                dms.set_data("Jobcard", 218, 0, 0, dms.get_data("extra", 2, 0, 0))
                dms.set_data("Jobcard", 122, 0, 0, "0")
            End If
            dms.set_data("Jobcard", 121, 0, 0, dms.get_data("extra", 1, 0, 0))
            ' Writes field 203 only when the interval is numeric; the text is converted when
            ' multiplied by 7. For example, last 1000 and interval "6" give 1042.
            If IsNumeric(dms.get_data("extra", 5, 0, 0)) Then dms.set_data("Jobcard", 203, 0, 0, _lastPMI + (dms.get_data("extra", 5, 0, 0) * 7))
            dms.set_data("Jobcard", 204, 0, 0, dms.get_data("extra", 4, 0, 0))
            dms.set_data("Jobcard", 205, 0, 0, dms.get_data("extra", 5, 0, 0))

            ' Check FORDESBOL Licence for SARA/SAWA.
            If (dmsuser.HasLicence("FORDESBOL") And dms.get_data("Jobcard", 112, 0, 0) = 1) Then
                If (clsDmsData.DmsMsgbox("Register vehicle on SARA?", MsgBoxStyle.YesNo, "Service activated roadside assistance")) = MsgBoxResult.Yes Then dms.set_data("Jobcard", 223, 1, 0, "SARA")
                If (clsDmsData.DmsMsgbox("Register vehicle on SAWA?", MsgBoxStyle.YesNo, "Service activated warranty")) = MsgBoxResult.Yes Then dms.set_data("Jobcard", 223, 2, 0, "SAWA")
            End If

            ' Check for card transaction if it's a credit
            If dms.get_data("Jobcard", 51, 2, 0) >= 10 Then
                dms.CreateRecordOnly("checkCreditCardTransaction")
                dms.set_data("checkCreditCardTransaction", 1, 0, 0, dms.get_data("JobCard", 47, 0, 0))
                dms.set_record("checkCreditCardTransaction", dms.CallProg("WIN.WORKS.CHECK.CREDIT.CARD.TRANSACTION", dms.get_record("checkCreditCardTransaction")))
                If dms.get_data("checkCreditCardTransaction", 1, 0, 0) = "1" Then
                    Using frm As New frmCreditInvoicePaymentType
                        frm.CreditAmount = dms.get_datamr2("checkCreditCardTransaction", 2, 0, 0)
                        frm.ShowDialog()
                        If frm.DialogResult = DialogResult.OK Then
                            ' Payment method 0, together with the PAYMENTSENSE licence and a
                            ' non-zero amount, requests a card refund. A refused refund stops the
                            ' credit before costing.
                            If frm.PaymentMethod = 0 AndAlso (dms.hasLicence("PAYMENTSENSE") And dms.get_datanumeric("checkCreditCardTransaction", 2, 0, 0) <> 0) Then
                                Dim canCredit = Await ProcessCreditCardTransaction(CInt(dms.get_data("checkCreditCardTransaction", 2, 0, 0)))

                                If canCredit = False Then
                                    clsDmsData.DmsMsgbox("Card payments cannot be credited. Please choose another payment method!", MsgBoxStyle.OkOnly, Nothing)
                                    Exit Sub
                                End If
                            End If
                        Else
                            Exit Sub
                        End If
                    End Using
                End If
            End If

            ' The warranty company is asked for before costing, so WIN.WORKS.COSTING sees the
            ' chosen company in field 259.
            If Not AskForWarrantyCompany() Then Exit Sub

            dms.set_record("Result", dms.CallProg("WIN.WORKS.COSTING", dms.get_record("Jobcard")))
            If dms.get_data("Result", 1, 0, 0) <> "1" Then
                clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.OkOnly, Nothing)
                Exit Sub
            End If
            PopulateInvoices()
            btnInvoice.Enabled = False
            btnProForma.Enabled = False
            btnClose.Enabled = True
            grpInvoices.Enabled = True
            ' After invoicing succeeds, Enter now triggers Print.
            Me.AcceptButton = btnPrint
            ' When field 238 is set, this saves page images of the invoice in the last slot of
            ' "Result".
            If dms.get_data("jobcard", 238, 0, 0) <> "" Then down(dms.get_data("Result", 2, dms.get_Dcount("Result", 2, 0), 0))
        Catch ex As Exception
            WriteDiagnostics("frmCreateInvoice.vb_InvoiceJob - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Awaits the card payment service with the amount converted to Int32. The late-bound response
    ''' counts as success when element 0 is true, and element 1 is then stored in job field 224.
    ''' Exceptions are not caught here and end in InvoiceJob's Catch.
    ''' </summary>
    Private Async Function ProcessCreditCardTransaction(ByVal invoiceTotal As Decimal) As Task(Of Boolean)

        Dim canCredit As Boolean = False

        Dim payment As CardPayment = New CardPayment(dmsuser.BranchNo)

        Dim response As Object = Await CType(payment.ProcessCreditCardTransaction(Convert.ToInt32(invoiceTotal)), Task(Of Object))
        If response(0) Then
            dms.set_data("Jobcard", 224, 0, 0, response(1))
            canCredit = True
        End If


        Return canCredit

    End Function

#End Region


End Class
