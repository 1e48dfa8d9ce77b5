' Shows a job card's proforma invoices as read-only text tabs, one per invoice type in the invoice
' list, and lets the user print or email the selected tab or close the form. The constructor
' stores the job card and invoice list as dms records, and Load enables the invoice button when
' the job card is complete and then builds the tabs. Each tab's text comes from a server program
' called with a scratch "tmp" record holding job card field 47 and the type code. Types 2 and 14
' get an extra warranty report tab straight after their own tab. Print and email both read the
' text of the selected tab's first control.
Imports TalvoTia
Imports DevExpress.XtraBars
Imports DevExpress.XtraTab
Imports EvlaTo
Imports DorleVo
Imports PrideRel
Imports DmsObjects
Imports System.Windows.Forms

Public Class frmViewProforma : Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Set to True only by btnInvoice just before closing, and reset to False on every Load, so
    ''' code holding the form can read it after the form closes.
    ''' </summary>
    Public InvoiceClicked As Boolean


    Public Sub New(ByVal Jobcard As DynamicArray, ByVal InvoiceList As DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("JobCard")
        ' Registering the arrays under these record names lets later dms.Data calls read them by
        ' record name and field number.
        dms.Record("JobCard") = Jobcard
        dms.CreateRecordOnly("InvoiceList")
        dms.Record("InvoiceList") = InvoiceList
    End Sub


    Private Sub frmViewProforma_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        InvoiceClicked = False
        ' ToUpper makes the test case-insensitive, and Contains also matches longer words such as
        ' "COMPLETED"; otherwise the button keeps its designer state.
        If dms.Data("JobCard", 51).ToUpper.Contains("COMPLETE") Then
            btnInvoice.Enabled = True
        End If
        populateinvoices()
    End Sub


    Private Sub populateinvoices()
        Try
            ' Clearing first means calling this again rebuilds the tabs instead of adding
            ' duplicates.
            TabControl1.TabPages.Clear()
            ' Each value in field 3 of InvoiceList is one invoice type code and produces one tab;
            ' with a count of zero the loop never runs and no tabs appear.
            Dim InvoiceCount As Integer = dms.DCount("InvoiceList", 3)
            dms.CreateRecordOnly("Invoice")
            ' "tmp" is reused for every server call: field 1 carries the job card value and field
            ' 2 the current type code.
            dms.CreateRecordOnly("tmp")
            For i As Integer = 1 To InvoiceCount
                Dim TabPage As New XtraTabPage
                Dim ReportBox As New TextBox
                ReportBox.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right, AnchorStyles)
                ReportBox.BackColor = Color.White
                ReportBox.Font = New Font("Courier New", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                ReportBox.ForeColor = Color.Black
                ReportBox.Location = New Point(0, 0)
                ReportBox.Multiline = True
                ReportBox.Name = "txtInv"
                ReportBox.ReadOnly = True
                ReportBox.Size = New System.Drawing.Size(664, 440)
                ReportBox.Dock = DockStyle.Fill
                ReportBox.TabIndex = 0

                dms.Data("tmp", 1) = dms.Data("JobCard", 47)
                dms.Data("tmp", 2) = dms.Data("InvoiceList", 3, i)
                Dim str As String = dms.Record("tmp").StringVal
                dms.Record("Invoice") = dms.CallProg("WIN.WORKS.PRINT.PROFORMA", dms.Record("tmp"))
                str = dms.Record("Invoice").StringVal
                ' Each Chr(254) in the returned text becomes a line break, then each Chr(252)
                ' becomes a line break plus one space, so both markers show as new lines in the
                ' fixed-width box.
                ReportBox.Text = dms.Record("Invoice").StringVal.Replace(Chr(254), vbCrLf)
                ReportBox.Text = ReportBox.Text.Replace(Chr(252), vbCrLf & " ")
                ReportBox.ScrollBars = ScrollBars.Vertical

                TabPage.Controls.Add(ReportBox)

                Dim TypeName As String
                ' Maps the type code to the tab caption; the first matching case wins, and
                ' unlisted codes show as "Unknown".
                Select Case dms.Data("InvoiceList", 3, i)
                    Case "1" : TypeName = "Customer"
                    Case "2" : TypeName = "Warranty"
                    Case "3" : TypeName = "Internal"
                    Case "4" : TypeName = "Sales Dept"
                    Case "5" : TypeName = "Insurance"
                    Case "6" : TypeName = "Lease Co."
                    Case "8" : TypeName = "Other Account"
                    Case "14" : TypeName = "Customer Services"
                    Case "15" : TypeName = "Franchise Service/Maintenance"
                    Case "20" To "30" : TypeName = "Other Account"
                    Case Else : TypeName = "Unknown"
                End Select

                TabPage.Text = TypeName
                TabControl1.TabPages.Add(TabPage)
                ' The report tab is added right after this invoice's tab, so it sits beside the
                ' invoice it belongs to.
                If dms.Data("InvoiceList", 3, i) = "2" Or dms.Data("InvoiceList", 3, i) = "14" Then
                    AddWarranty(dms.Data("InvoiceList", 3, i))
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("frmViewProforma.vb_populateinvoices - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub AddWarranty(ByVal Type As String)
        Try
            Dim TabPage As New XtraTabPage
            Dim ReportBox As New TextBox
            ReportBox.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right, AnchorStyles)
            ReportBox.BackColor = Color.White
            ReportBox.Font = New Font("Courier New", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ReportBox.ForeColor = Color.Black
            ReportBox.Location = New Point(0, 0)
            ReportBox.Multiline = True
            ReportBox.Name = "txtInv"
            ReportBox.ReadOnly = True
            ReportBox.Size = New System.Drawing.Size(664, 440)
            ReportBox.Dock = DockStyle.Fill
            ReportBox.TabIndex = 0

            ' For job card field 47 "1234" and type "2", field 1 becomes "1234.2"; field 2 still
            ' holds the type set by the current loop pass in populateinvoices.
            dms.Data("tmp", 1) = dms.Data("JobCard", 47) & "." & Type
            dms.Record("Invoice") = dms.CallProg("WIN.WORKS.PROFORMA.WARRANTY.REPORT", dms.Record("tmp"))
            ' Unlike the invoice tabs, only Chr(254) is turned into line breaks here.
            ReportBox.Text = dms.Record("Invoice").StringVal.Replace(Chr(254), vbCrLf)
            ReportBox.ScrollBars = ScrollBars.Vertical

            TabPage.Controls.Add(ReportBox)
            TabPage.Text = "WarrantyReport"
            TabControl1.TabPages.Add(TabPage)
        Catch ex As Exception
            WriteDiagnostics("frmViewProforma.vb_AddWarranty - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub print()
        Try
            ' Each tab holds exactly one control, the report text box, so Controls(0) is its text;
            ' with no tabs there is no selected page, and the resulting exception is caught and
            ' logged.
            Dim InvoiceText As String = TabControl1.SelectedTabPage.Controls(0).Text
            Dim FormObj As New EvlaTo.DmsForm
            FormObj.SelectInvoicePrinter()
            ' The logged-in user's branch number is passed to shape the text into the invoice
            ' form.
            FormObj.PrintForm(FormObj.ConvertTxtToInvoiceForm(InvoiceText, TalvoTia.frmDmsBase.dmsuser.BranchNo))
        Catch ex As Exception
            WriteDiagnostics("frmViewProforma.vb_mnuPrint_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub email()
        Try
            Dim InvoiceText As String = TabControl1.SelectedTabPage.Controls(0).Text
            Dim FormObj As New EvlaTo.DmsForm
            FormObj.SelectInvoicePrinter()
            ' The recipient is the second value of job card field 29, with "Proforma Invoice" as
            ' the subject.
            FormObj.EmailForm(FormObj.ConvertTxtToInvoiceForm(InvoiceText, TalvoTia.frmDmsBase.dmsuser.BranchNo), dms.Data("JobCard", 29, 2), "Proforma Invoice", "", False)
        Catch ex As Exception
            WriteDiagnostics("frmViewProforma.vb_munEmail_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedPageChanged

    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        print()
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles c.ItemClick
        email()
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Me.Close()
    End Sub

    Private Sub btnInvoice_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInvoice.ItemClick
        ' The flag is set before Close so it already holds True when the form has closed.
        InvoiceClicked = True
        Me.Close()
    End Sub

End Class
