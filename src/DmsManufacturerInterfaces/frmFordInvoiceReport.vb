' Runs a manufacturer invoicing and bonus screen made of several report grids. On load it reads a
' parameter that decides whether the import and delete buttons appear, fills a monitor grid, then
' fills the other grids from host programs keyed on the user's branch. Row selections either hand
' work to a vehicle component loaded at run time from QualaVel.dll, open enquiry dialogs, or post
' bonuses through host program calls. Each host call names request and response records in the
' shared dms store, fills numbered fields, and passes the request to callprog, whose result
' replaces the response record. The bonus grid's Processed cell records each row's progress
' between clicks.
Imports DorleVo
Imports TalvoTia
Imports DmsObjects

Public Class frmFordInvoiceReport

    ''' <summary>
    ''' Posts the selected invoice through the loaded component, then asks whether to remove it. The
    ''' stock key is the stock number and branch joined by a dot, so stock 1234 at branch 2 becomes
    ''' "1234.2".
    ''' </summary>
    Private Sub DmsReport2_RowSelected(ByVal RowNo As Integer) Handles DmsReport2.RowSelected
        Try

            Dim Functions As New Functions
            Dim ManufacturerTS As String = "Ford"
            ' LoadMeByName returns Object, so PostAutoInvoice is resolved late, at run time.
            Dim InvoicePost As Object = Functions.LoadMeByName("QualaVel.dll", "QualaVel.Vehicle")
            Dim ans As Integer

            InvoicePost.PostAutoInvoice(DmsReport2(RowNo, "Stock No") & "." & Me.dmsuser.BranchNo, DmsReport2(RowNo, "Invoice No"), ManufacturerTS)

            ans = DorleVo.clsDmsData.DmsMsgbox("Remove Invoice from report?", vbYesNo, "Vehicle Invoicing")

            ' Any answer other than Yes leaves both the host data and the grid as they are.
            If ans = vbYes Then
                dms.createrecordonly("InvRequest")
                dms.createrecordonly("InvResponse")
                ' The posted-invoice program receives the invoice number in field 1 and the branch
                ' in field 2.
                dms.data("InvRequest", 1, 0, 0) = DmsReport2(RowNo, "Invoice No")
                dms.data("InvRequest", 2, 0, 0) = Me.dmsuser.BranchNo
                dms.record("InvResponse") = dms.callprog("WIN.FORD.VEHICLES.INVOICE.POSTED", dms.record("InvRequest"))
                dms.createrecordonly("tmp")
                dms.data("tmp", 1, 0, 0) = Me.dmsuser.BranchNo
                ' Reloads the invoice list for the branch so the removed invoice drops out of the
                ' grid.
                DmsReport2.PopulateCallAsync("WIN.FORD.VEHICLES.INVOICE.LIST", dms.record("tmp"))
            End If

        Catch ex As Exception
            WriteDiagnostics("frmFordInvoiceReport_DmsReport2_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsReport3_RowSelected(ByVal RowNo As Integer) Handles DmsReport3.RowSelected
        Try

            ' ShowDialog keeps this form waiting until the billing enquiry for the document number
            ' is closed.
            Dim Enquiry As New frmFordBillingEnquiry(Me.DmsReport3(RowNo, "Document No"))
            Enquiry.ShowDialog()

        Catch ex As Exception
            WriteDiagnostics("frmFordInvoiceReport_DmsReport4_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsReport4_RowSelected(ByVal RowNo As Integer) Handles DmsReport4.RowSelected
        Try

            ' The enquiry is opened for both the order number and the stock number of the chosen
            ' row.
            Dim Enquiry As New frmFordVistaEnquiry(Me.DmsReport4(RowNo, "Order No"), Me.DmsReport4(RowNo, "Stock No"))
            Enquiry.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("frmFordInvoiceReport_DmsReport4_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Posts one bonus by hand. A row qualifies only if its scheme exists, its credit/debit number
    ''' is not the text "Bonus posted", and its Processed cell is empty. A row marked "Unable to
    ''' process", or one that failed with a host message, gets no message here.
    ''' </summary>
    Private Sub DmsReport5_RowSelected(ByVal RowNo As Integer) Handles DmsReport5.RowSelected

        'Check to see if bonuses have been posted - this is done in the PostBonus sub in clsVehicle

        If Me.DmsReport5(RowNo, "Scheme Exists") = "Yes" And Me.DmsReport5(RowNo, "Credit/Debit No") <> "Bonus posted" And Me.DmsReport5(RowNo, "Processed") = "" Then
            Dim FunctionsObjects As New Functions
            Dim CallFunction As Object
            Dim ManufacturerTS As String = "Ford"

            CallFunction = FunctionsObjects.LoadMeByName("QualaVel.dll", "QualaVel.Vehicle")
            ' PostBonus gets the dotted stock and branch key, the credit/debit number, the chassis
            ' number and the manufacturer tag.
            CallFunction.PostBonus(Me.DmsReport5(RowNo, "Stock No") & "." & Me.dmsuser.BranchNo, Me.DmsReport5(RowNo, "Credit/Debit No"), Me.DmsReport5(RowNo, "Chassis No"), ManufacturerTS)

            dms.createrecordonly("Request")
            dms.createrecordonly("Response")

            ' This ten-field check request uses the same layout as the one the automatic posting
            ' sends after a successful post.
            dms.data("Request", 1, 0, 0) = DmsReport5(RowNo, "Stock No")
            dms.data("Request", 2, 0, 0) = Me.dmsuser.BranchNo
            dms.data("Request", 3, 0, 0) = DmsReport5(RowNo, "Value")
            dms.data("Request", 4, 0, 0) = DmsReport5(RowNo, "Chassis No")
            dms.data("Request", 5, 0, 0) = DmsReport5(RowNo, "Date")
            dms.data("Request", 6, 0, 0) = Me.dmsuser.StaffNo
            dms.data("Request", 7, 0, 0) = ManufacturerTS
            dms.data("Request", 8, 0, 0) = DmsReport5(RowNo, "Credit/Debit No")
            dms.data("Request", 9, 0, 0) = DmsReport5(RowNo, "Bonus Scheme")
            dms.data("Request", 10, 0, 0) = DmsReport5(RowNo, "Pay Id")

            dms.record("Response") = dms.callprog("WIN.VEHICLES.CHECK.BONUS.POSTED", dms.record("Request"))

            ' Only "1" marks the row Processed. Any other reply leaves the cell empty, so the row
            ' can be selected again.
            If dms.data("Response", 1, 0, 0) = "1" Then
                DmsReport5(RowNo, "Processed") = "Processed"
            End If
        Else
            If Me.DmsReport5(RowNo, "Scheme Exists") = "No" Then
                DorleVo.clsDmsData.DmsMsgbox("Bonus scheme doesn't exist - create it first", MsgBoxStyle.Exclamation, "Bonus Posting")
            Else
                If Me.DmsReport5(RowNo, "Processed") = "Processed" Then
                    DorleVo.clsDmsData.DmsMsgbox("Bonus already posted", MsgBoxStyle.Exclamation, "Bonus Posting")
                End If

            End If
        End If
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Try

            ' Tab index 0 exports grid 2, index 1 grid 3, index 2 grid 4 and index 3 grid 5. Any
            ' other tab exports nothing.
            Select Case CStr(TabControl1.SelectedTabPageIndex)
                Case "0"
                    DmsReport2.ExportCsv()
                Case "1"
                    DmsReport3.ExportCsv()
                Case "2"
                    DmsReport4.ExportCsv()
                Case "3"
                    DmsReport5.ExportCsv()
            End Select

        Catch ex As Exception
            WriteDiagnostics("frmFordInvoiceReport_btnExport_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the automatic posting for every data row in turn. Rows whose Processed cell is already
    ''' set are skipped, so pressing the button again retries only rows still blank. If the grid has
    ''' no rows, nothing runs.
    ''' </summary>
    Private Sub btnPostAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPostAll.Click
        Dim RowCount As Integer = DmsReport5.DataRowCount
        For i = 0 To RowCount - 1
            DmsReport5_RowSelected_AutoPost(i)
        Next i
    End Sub

    ''' <summary>
    ''' Posts a bonus directly through host programs. It looks up the bonus type, posts the value,
    ''' and on success runs the same posted check as the manual path.
    ''' </summary>
    Private Sub DmsReport5_RowSelected_AutoPost(ByVal RowNo As Integer)
        'Check to see if bonuses have been posted - this is done in the PostBonus sub in clsVehicle

        If Me.DmsReport5(RowNo, "Scheme Exists") = "Yes" And Me.DmsReport5(RowNo, "Credit/Debit No") <> "Bonus posted" And Me.DmsReport5(RowNo, "Processed") = "" Then
            ' The row is marked before any host call. If a call throws, the row keeps "Processing"
            ' and later runs skip it.
            Me.DmsReport5(RowNo, "Processed") = "Processing"
            dms.createrecordonly("Request")
            dms.createrecordonly("Response")

            dms.data("Request", 1, 0, 0) = DmsReport5(RowNo, "Bonus Scheme")
            'Bonus type field

            dms.record("Response") = dms.callprog("WIN.VEHICLES.BONUS.TYPE", dms.record("Request"))

            ' A bonus type of "0" means the scheme gave no type. The row is labelled and nothing
            ' is posted.
            If dms.data("Response", 1, 0, 0) = "0" Then 'Unable to get bonus type
                DmsReport5(RowNo, "Processed") = "Unable to process"
                Exit Sub
            End If
            ' The Request record is reused: field 1 now holds the dotted stock and branch key, and
            ' the bonus type returned is copied into field 2 before the response field is cleared.
            dms.data("Request", 1, 0, 0) = DmsReport5(RowNo, "Stock No") & "." & Me.dmsuser.BranchNo

            dms.data("Request", 2, 0, 0) = dms.data("Response", 1, 0, 0)
            dms.data("Response", 1, 0, 0) = ""

            ' The value is sent in hundredths. For example, 125.50 becomes "12550". A value that
            ' is not numeric throws here.
            dms.data("Request", 3, 0, 0) = CStr(DmsReport5(RowNo, "Value") * 100)
            ' The reference joins three cells with slashes. For example, credit/debit C77, stock
            ' 1234 and chassis AB12 give "C77/1234/AB12".
            dms.data("Request", 4, 0, 0) = DmsReport5(RowNo, "Credit/Debit No") & "/" & DmsReport5(RowNo, "Stock No") & "/" & DmsReport5(RowNo, "Chassis No")
            ' The date goes through the D input conversion before posting, whereas the check
            ' request later sends the grid's date text unchanged.
            dms.data("Request", 5, 0, 0) = dms.Iconv(DmsReport5(RowNo, "Date"), "D")
            dms.data("Request", 6, 0, 0) = Me.dmsuser.StaffNo

            dms.record("Response") = dms.callprog("WIN.VEHICLES.BONUS.POSTING", dms.record("Request"))


            ' A reply of "1" is success. Any other reply falls to the Else branch.
            If dms.data("Response", 1, 0, 0) = "1" Then
                DmsReport5(RowNo, "Processed") = "Processed"
                dms.createrecordonly("RequestCheck")
                dms.createrecordonly("ResponseCheck")

                dms.data("RequestCheck", 1, 0, 0) = DmsReport5(RowNo, "Stock No")
                dms.data("RequestCheck", 2, 0, 0) = Me.dmsuser.BranchNo
                dms.data("RequestCheck", 3, 0, 0) = DmsReport5(RowNo, "Value")
                dms.data("RequestCheck", 4, 0, 0) = DmsReport5(RowNo, "Chassis No")
                dms.data("RequestCheck", 5, 0, 0) = DmsReport5(RowNo, "Date")
                dms.data("RequestCheck", 6, 0, 0) = Me.dmsuser.StaffNo
                dms.data("RequestCheck", 7, 0, 0) = "Ford"
                dms.data("RequestCheck", 8, 0, 0) = DmsReport5(RowNo, "Credit/Debit No")
                dms.data("RequestCheck", 9, 0, 0) = DmsReport5(RowNo, "Bonus Scheme")
                dms.data("RequestCheck", 10, 0, 0) = DmsReport5(RowNo, "Pay Id")

                dms.record("ResponseCheck") = dms.callprog("WIN.VEHICLES.CHECK.BONUS.POSTED", dms.record("RequestCheck"))
            Else
                ' On failure the host's message in field 2 becomes the status. A non-empty message
                ' stops later runs from retrying the row, while an empty one leaves the row
                ' eligible again.
                DmsReport5(RowNo, "Processed") = dms.data("Response", 2, 0, 0)
            End If
        End If
    End Sub


    Private Sub frmFordInvoiceReport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
    End Sub

    Private Async Sub frmFordInvoiceReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The parameter is read without taking a lock. Unless field 1 is "1", the import and
            ' delete buttons are hidden.
            dms.createrecord("RetailCheck", "PARAMETERS", "FORD.RETAIL.BONUS.TRACKING", clsDmsData.ReadAction.ReadWithNoLocking)
            If dms.data("RetailCheck", 1, 0, 0) <> "1" Then
                DeletePaymentsButton.Visible = False
                ImportButton.Visible = False
            End If

            dms.data("tmp", 1, 0, 0) = "1"
            ' The monitor grid is awaited first, so the other grids start loading only after it
            ' has filled.
            Await DmsReport6.PopulateCallAsync("WIN.MONITOR.REPORT", dms.record("tmp"))
            ' Async Sub: Load does not wait for the other grids to fill, and their errors are not
            ' caught by this Try.
            PopulateReportsAsync()
        Catch ex As Exception
            WriteDiagnostics("frmFordInvoiceReport_frmFordInvoiceReport_Load - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the grids one at a time in the order 2, 3, 4, 5, 1, awaiting each before starting the
    ''' next. Every grid gets the same record holding the branch.
    ''' </summary>
    Private Async Sub PopulateReportsAsync()
        Me.dms.createrecordonly("tmp")
        dms.data("tmp", 1, 0, 0) = CStr(Me.dmsuser.BranchNo)

        Await DmsReport2.PopulateCallPhantomAsync("WIN.FORD.VEHICLES.INVOICE.LIST", dms.record("tmp"))

        Await DmsReport3.PopulateCallPhantomAsync("WIN.FORD.PARTS.BILLING.LIST", dms.record("tmp"))

        Await DmsReport4.PopulateCallPhantomAsync("WIN.FORD.VEHICLES.VISTA.LIST", dms.record("tmp"))

        Await DmsReport5.PopulateCallPhantomAsync("WIN.FORD.VEHICLES.MPS.LIST", dms.record("tmp"))

        Await DmsReport1.PopulateCallPhantomAsync("WIN.FORD.VEHICLES.BILLING.LIST", dms.record("tmp"))

    End Sub

    ''' <summary>
    ''' Imports a bonus CSV file. The whole file goes to the host in one field, with branch and
    ''' staff number as values 1 and 2 of field 1.
    ''' </summary>
    Private Async Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles ImportButton.Click
        Try
            Dim ofd As New OpenFileDialog
            ofd.ShowHelp = True
            ofd.Filter = "CSV File (*.csv)|*.csv"
            ofd.Title = "Save CSV File"
            If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim csv As String = My.Computer.FileSystem.ReadAllText(ofd.FileName)
                Me.dms.createrecordonly("Data")
                Me.dms.data("Data", 1, 1, 0) = Me.dmsuser.BranchNo
                Me.dms.data("Data", 1, 2, 0) = Me.dmsuser.StaffNo
                ' Line breaks become asterisks, so "a,b" then "c,d" on separate lines arrive as
                ' "a,b*c,d". Only the platform's newline sequence is replaced.
                Me.dms.data("Data", 2, 0, 0) = csv.Replace(Environment.NewLine, "*")
                Me.dms.createrecordonly("TmP")
                Me.dms.PleaseWait("Please wait - importing data......")
                Me.dms.record("TmP") = Me.dms.callprog("WIN.FORD.BONUS.IMPORT", Me.dms.record("Data"))
                ' An empty field 1 in the reply means the import succeeded. Otherwise that text is
                ' shown as the error message.
                If dms.data("TmP", 1, 0, 0) = "" Then
                    clsDmsData.DmsMsgbox("Import finished!", MsgBoxStyle.Information, "Import")
                    Me.dms.PleaseWait("Reloading Report...")
                    Me.dms.createrecordonly("tmp")
                    Me.dms.data("tmp", 1, 0, 0) = CStr(Me.dmsuser.BranchNo)
                    ' Only the bonus grid is reloaded after an import.
                    Await Me.DmsReport5.PopulateCallAsync("WIN.FORD.VEHICLES.MPS.LIST", Me.dms.record("tmp"))
                    Me.dms.PleaseWaitClear()
                    Me.dms.NoEvents = False
                    Me.dms.RefreshControls()
                    Me.dms.NoEvents = True
                Else
                    clsDmsData.DmsMsgbox(Me.dms.data("TmP", 1, 0, 0), MsgBoxStyle.Information, "Import")
                End If
            End If
            ' Clears the wait message on every path out of the dialog, including cancel and a
            ' failed import, where no reload ran.
            Me.dms.PleaseWaitClear()
        Catch ex As Exception
            WriteDiagnostics("Parts_ShowPartsEpos - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the payment on the selected bonus row by its credit/debit number. If that cell is
    ''' empty, nothing is sent or reloaded.
    ''' </summary>
    Private Async Sub DeletePaymentsButton_Click(sender As Object, e As EventArgs) Handles DeletePaymentsButton.Click
        Me.dms.createrecordonly("RequestDelete")
        Me.dms.createrecordonly("ResponseDelete")
        Dim selrow As Integer = Me.DmsReport5.SelectedRowIndex
        Dim paymentId As String = Me.DmsReport5(selrow, "Credit/Debit No")
        If paymentId <> "" Then
            Me.dms.data("RequestDelete", 1, 0, 0) = paymentId
            Me.dms.record("ResponseDelete") = Me.dms.callprog("WIN.FORD.RETAIL.BONUS.DELETE", Me.dms.record("RequestDelete"))
            Me.dms.PleaseWait("Reloading Report...")
            Me.dms.createrecordonly("tmp")
            Me.dms.data("tmp", 1, 0, 0) = CStr(Me.dmsuser.BranchNo)
            Try
                Await Me.DmsReport5.PopulateCallAsync("WIN.FORD.VEHICLES.MPS.LIST", Me.dms.record("tmp"))
            Catch ex As Exception
                WriteDiagnostics("frmFordInvoiceReport_DeletePaymentsButton_Click - Error: " & ex.Message)
            Finally
                ' Finally clears the wait message even when the reload throws.
                Me.dms.PleaseWaitClear()
            End Try
            Me.dms.NoEvents = False
            Me.dms.RefreshControls()
            Me.dms.NoEvents = True
        End If
    End Sub
End Class
