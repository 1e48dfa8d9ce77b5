' Read-only dialog that lists date and amount pairs from a DynamicArray passed to its constructor.
' The constructor stores the array as the "Data" record, and the Load handler fills a two-column
' table with one row per value in field 2. OK and Cancel both only close the form.
Option Strict Off
Option Explicit On

Imports PrideRel

Public Class frmPurchaseLedgerCheckPosted

    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal Result As DynamicArray)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Creates the "Data" record and stores Result in it before Load runs, since Load reads
        ' from it.
        Call dms.CreateRecordOnly("Data")
        dms.record("Data") = Result
    End Sub

    Private Sub frmPurchaseLedgerCheckPosted_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim intRowCount As Integer
        Dim intColumnCount As Integer

        ' Rows are counted from field 2 only, and field 3 is read at the same positions. For
        ' example, three dates give three rows that use amounts 1 to 3 of field 3.
        intRowCount = dms.Dcount("Data", 2)

        With tableInvoices
            Call .ClearTable()
            .Cols = 2
            .ColHeaderDesc(1) = "Date"
            .ColWidth(1) = 100
            .ColHeaderDesc(2) = "Amount"
            .ColWidth(2) = 80
            .ColJustification(2) = HorizontalAlignment.Right

            ' intColumnCount is used as the row index here.
            For intColumnCount = 1 To intRowCount
                Call .AddRow(New String() {dms.dataDate("Data", 2, intColumnCount), dms.datamr2("Data", 3, intColumnCount)}, False, False)
            Next
        End With

    End Sub

    Private Sub btnOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
