' Lets the user invoice or credit a vehicle, passes the chosen options to the host program
' WIN.VEHICLES.INVOICE and then prints the resulting documents. The constructor fills the shared
' "Data" record with defaults, loads the "Vehicle" record and lists the optional "Pages" in a
' checkable table. The CreditNote property should be set after construction, because it overwrites
' the default date that the constructor stored. The lookup handler fills the account and due-date
' fields of "Data". btnInvoice sends "Data" to the host program, replaces it with the returned
' record and uses the returned values to print the invoice, additional pages and purchase
' invoices.
Imports System.Windows.Forms
Imports QualaVel.clsVehicles
Imports DmsObjects
Imports PrideRel
Imports DorleVo
Imports TalvoTia

Public Class frmVehicleInvoice
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' When True, the form changes its captions and default date, hides the proforma button, skips
    ''' the ESBOL/FPU prompts and prints no purchase invoices.
    ''' </summary>
    Private _CreditNote As Boolean = False
    Private _DefaultInvoiceDate As Integer

    Public Sub New(ByVal StockNo As String, ByVal Vehicle As DynamicArray)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

        'Set up required pages.
        dms.createrecord("Pages", "FL80", "VEHICLE.INVOICE.PAGES", DorleVo.clsDmsData.ReadAction.IfNotExists)

        'Populate parameters for call to program.
        dms.createrecord("Data", "PARAMATERS", "JUNK", clsDmsData.ReadAction.Overwrite)
        ' Data field 1 holds the stock number and field 2 today's date as the default invoice
        ' date. Field 6 is the copy count, which btnInvoice reads as copycount.
        dms.set_data("Data", 1, 0, 0, StockNo)
        dms.set_data("Data", 2, 0, 0, clsDmsData.Date())
        dms.set_data("Data", 6, 0, 0, "1")

        ' Later code reads Vehicle fields 2, 4, 18, 25, 80, 117 and 118 from this record.
        dms.CreateRecordOnly("Vehicle")
        dms.set_record("Vehicle", Vehicle)

        ' The table stays hidden unless the first Pages field has a value. populateAdditonalPages
        ' also shows it when it adds at least one row.
        DmsTable1.Visible = False
        DmsTable1.Enabled = False

        If dms.get_data("Pages", 1) <> "" Then
            DmsTable1.Visible = True
            DmsTable1.Enabled = True
            With DmsTable1
                .Cols = 2
                .set_ColHeaderDesc(1, "Name")
                .set_ColWidth(1, 80)
                .set_ColHeaderDesc(2, "Description")
                .set_ColWidth(2, 150)
                .resizeTable()
            End With
        End If

        populateAdditonalPages()

        ' A value in Vehicle field 18, value 3, preselects account type 4 and uses that value as
        ' the account number. Type 4 is the same code that makes the lookup handler open the
        ' account chooser.
        If dms.get_data("Vehicle", 18, 3, 0) <> "" Then

            dms.set_data("Data", 3, 0, 0, 4)
            dms.set_data("Data", 4, 0, 0, dms.get_data("Vehicle", 18, 3, 0))

        End If

    End Sub

    Public Property CreditNote() As Boolean
        Get
            Return _CreditNote
        End Get
        Set(ByVal NewValue As Boolean)
            Try
                _CreditNote = NewValue
                If _CreditNote = True Then
                    Me.Text = "Credit Vehicle"
                    Label1.Text = "Credit Note Date"
                    btnInvoice.Text = "Credit"

                    Try
                        ' The credit date is at least one past the NominalBackPostDate parameter.
                        ' For example, with a parameter of 100 and a vehicle field 25 of 90, the
                        ' date becomes 101; with a field 25 of 120, it stays 120. If the
                        ' comparison throws, the empty Catch leaves the constructor's default date
                        ' in place.
                        If dms.get_datanumeric("Vehicle", 25) < CType(dmsuser.Parameter("NominalBackPostDate"), Integer) + 1 Then
                            Dim datenumber As Integer = CType(dmsuser.Parameter("NominalBackPostDate"), Integer) + 1
                            dms.set_data("Data", 2, 0, 0, datenumber)
                        Else
                            dms.set_data("Data", 2, 0, 0, dms.get_data("Vehicle", 25, 0, 0))
                        End If
                    Catch
                    End Try

                    btnProforma.Visible = False

                Else
                    Me.Text = "Invoice Vehicle"
                    Label1.Text = "Invoice Date"
                    btnInvoice.Text = "Invoice"
                End If
            Catch ex As Exception
                WriteDiagnostics("QualaVel.frmVehicleInvoice.CreditNote - Error: " & ex.Message)
            End Try
        End Set
    End Property

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleInvoice.btnCancel_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub populateAdditonalPages()
        'Populate additional pages.
        Try
            Dim x As Integer
            ' Table row n holds Pages value n. btnInvoice relies on this order when it maps
            ' checked rows back to page names.
            Dim prodcount As Integer = dms.get_Dcount("Pages", 1)
            DmsTable1.ClearTable()
            For x = 1 To prodcount
                DmsTable1.AddRow(New String() {dms.get_data("Pages", 1, x), dms.get_data("Pages", 2, x)}, False, False)
            Next
            If prodcount > 0 Then
                DmsTable1.Visible = True
                DmsTable1.Enabled = True
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleInvoice.populateData - Error: " & ex.Message)
        End Try


    End Sub
    Private Sub btnInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoice.Click
        Try

            'Go and sort out ESBOL & FPU 
            If Not _CreditNote Then
                If dmsuser.HasLicence("FORDESBOL") Then
                    ' Prompts run only for invoices, with the licence, when the make field starts
                    ' with the given text. The stock type prefix in field 4 decides which scheme
                    ' is offered, and a Yes answer is stored in Data field 11.
                    If dms.get_data("Vehicle", 2, 0, 0).StartsWith("Ford") Or dms.get_data("Vehicle", 2, 0, 0).StartsWith("FORD") Then
                        If dms.get_data("Vehicle", 4, 0, 0).StartsWith("Used") Then
                            If clsDmsData.DmsMsgbox("Register vehicle on FPU?", MsgBoxStyle.YesNo, "Ford Protect Used Program") = MsgBoxResult.Yes Then
                                dms.set_data("Data", 11, 0, 0, "FPU")
                            End If
                        End If
                        If dms.get_data("Vehicle", 4, 0, 0).StartsWith("New") Then
                            If clsDmsData.DmsMsgbox("Register vehicle on ESBOL?", MsgBoxStyle.YesNo, "Ford Optional Extended Warranty for new vehicles") = MsgBoxResult.Yes Then
                                dms.set_data("Data", 11, 0, 0, "ESBOL")
                            End If
                        End If
                    End If
                End If
            End If

            Dim X As Integer
            Dim tmpstr As String
            'Screen change to make allow this to be called from elsewhere in the sales enquiry.
            If _CreditNote Then
                dms.PleaseWait("Crediting Vehicle")
            Else
                dms.PleaseWait("Invoicing Vehicle")
            End If

            dms.CreateRecordOnly("Pages2")
            ' Copies the names of checked rows into Pages2 at the same positions, so unchecked
            ' positions stay empty. The non-empty test when printing skips those positions.
            For Y1 = 0 To dms.get_Dcount("Pages", 1) - 1
                If DmsTable1.get_RowChecked(Y1 + 1) Then
                    dms.set_data("Pages2", 1, Y1 + 1, 0, dms.get_data("Pages", 1, Y1 + 1))
                End If
            Next

            ' The copy count is read before the call because set_record replaces all of "Data"
            ' with the record the program returns.
            Dim copycount As Integer = dms.get_datanumeric("Data", 6)
            'Call INV program.
            dms.set_data("Data", 10, 0, 0, dmsuser.StaffNo)
            dms.set_record("Data", dms.CallProg("WIN.VEHICLES.INVOICE", dms.get_record("Data")))

            ' The returned field 1 equal to "1" means success. Otherwise the returned field 2 is
            ' shown in the message and the form closes without printing.
            If dms.get_data("Data", 1) <> "1" Then
                clsDmsData.DmsMsgbox("Unable to Invoice - " & dms.get_data("Data", 2), MsgBoxStyle.Exclamation, "Vehicle Invoice")
                dms.PleaseWaitClear()
                Me.Close()
                Exit Sub
            End If

            'Create New Invoice.

            If chkPrintInv.Checked Then
                Dim FirstFlag As Boolean
                FirstFlag = True

                ' On success, each value of the returned field 2 is one document to print,
                ' copycount times. For example, two values with a copycount of 2 give four invoice
                ' prints.
                For X = 1 To dms.get_Dcount("Data", 2)
                    For V = 1 To copycount
                        'Print any additional pages first, at least the first time to prevent repritning of invoice & additional.

                        Dim theFuncs As New Functions

                        ' FirstFlag is True only on the first pass, so the ticked additional pages
                        ' print once, before the first invoice copy. Each page key is the invoice
                        ' value joined with VM and the page name.
                        If FirstFlag = True Then
                            tmpstr = dms.get_data("Pages2", 1, 0)
                            If tmpstr <> "" Then
                                For index As Integer = 1 To dms.get_Dcount("Pages2", 1)
                                    If dms.get_data("Pages2", 1, index) <> "" Then
                                        Dim VM As String = clsDmsData.VM
                                        theFuncs.GetDocument("INVOICE", dms.get_data("Data", 2, X) & VM & dms.get_data("Pages2", 1, index), False, dmsuser.BranchNo, True, 5, 1, True)
                                    End If
                                Next
                            End If
                        End If

                        theFuncs.GetDocument("INVOICE", dms.get_data("Data", 2, X), False, dmsuser.BranchNo, True, 5, 1, True)

                        FirstFlag = False

                    Next


                Next

            End If

            ' Prints a purchase invoice for each Vehicle field 80 value whose returned Data field
            ' 3, at the same position, is "1". Each is printed copycount times, with the key built
            ' as value & "." & branch.
            If Not _CreditNote And chkPrintInv.Checked Then
                For X = 1 To dms.get_Dcount("Vehicle", 80)
                    If dms.get_data("Data", 3, X) = "1" Then
                        For V = 1 To copycount
                            Dim theFuncs As New Functions
                            theFuncs.GetDocument("VEHICLEPURCHASEINVOICE", dms.get_data("Vehicle", 80, X) & "." & dmsuser.BranchNo, False, dmsuser.BranchNo, True, 5, 1, True)
                        Next
                    End If
                Next
            End If

            dms.PleaseWaitClear()
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleInvoice.btnInvoice_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub frmVehicleInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' Data field 3 chooses the account source: 2 uses the private account in Vehicle field
            ' 117, 3 uses the business account in field 118, and 4 asks the user. Any other value
            ' clears the account and disables the due date. A missing private or business account
            ' resets the choice to 0.
            Select Case dms.get_datanumeric("Data", 3)
                Case "2"
                    If dms.get_data("Vehicle", 117) = "" Then
                        clsDmsData.DmsMsgbox("No Private Account Set up on Customer Record!", MsgBoxStyle.Exclamation, "Vehicle Invoice")
                        dms.set_datanumeric("Data", 3, 0, 0, "0")
                    Else
                        dms.set_data("Data", 4, 0, 0, dms.get_data("Vehicle", 117))
                        txtDueDate.Enabled = True
                    End If

                Case "3"
                    If dms.get_data("Vehicle", 118) = "" Then
                        clsDmsData.DmsMsgbox("No Business Account Set up on Customer Record!", MsgBoxStyle.Exclamation, "Vehicle Invoice")
                        dms.set_datanumeric("Data", 3, 0, 0, "0")
                    Else
                        dms.set_data("Data", 4, 0, 0, dms.get_data("Vehicle", 118))
                        txtDueDate.Enabled = True
                    End If

                Case "4"

                    ' The dialog is modal, so AccountNo is read after the user closes it and
                    ' before it is disposed.
                    Dim A As New frmSelectAccount
                    A.ShowDialog()
                    dms.set_data("Data", 4, 0, 0, A.AccountNo)
                    Try
                        A.Dispose()
                    Catch
                    End Try

                Case Else
                    dms.set_data("Data", 4, 0, 0, "")
                    txtDueDate.Enabled = False
            End Select

            ' When an account is set and no due date exists, field 5 defaults to today's date
            ' value plus 14.
            If (dms.get_data("Data", 4) <> "" And dms.get_data("Data", 5) = "") Then
                dms.set_data("Data", 5, 0, 0, clsDmsData.Date() + 14)
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleInvoice.DmsLookup1_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub chkPrintInv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPrintInv.CheckedChanged

    End Sub

    Private Sub txtDate_DmsUpdated() Handles txtDate.DmsUpdated

    End Sub

    Private Sub btnProforma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProforma.Click
        Try

            ' The current Data fields 1 to 4 are packed into values 1 to 4 of tmp field 1, and
            ' that whole field is the proforma document key. It uses the values as they stand, so
            ' it can run before any invoice is made.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 1, 0, dms.get_data("Data", 1))
            dms.set_data("tmp", 1, 2, 0, dms.get_data("Data", 2))
            dms.set_data("tmp", 1, 3, 0, dms.get_data("Data", 3))
            dms.set_data("tmp", 1, 4, 0, dms.get_data("Data", 4))

            Dim theFuncs As New Functions
            theFuncs.GetDocument("VEHICLEPROFORMA", dms.get_data("tmp", 1), True, dmsuser.BranchNo, False, 5, 1, True)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleInvoice.btnProforma_Click - Error: " & ex.Message)
            Exit Sub
        End Try
    End Sub
End Class
