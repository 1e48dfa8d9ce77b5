' Holds an invoice value and an amount tendered in a one-record "Data" store and works out the
' change once, in the constructor. The only other action closes the form.
Imports TalvoTia
Imports DorleVo

Public Class frmShowChangeGiven
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal InvoiceValue As String, ByVal AmountTendered As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        dms.CreateRecordOnly("Data")
        dms.datamr2("Data", 1) = InvoiceValue
        dms.datamr2("Data", 2) = AmountTendered
        ' Change is field 2 minus field 1, both read numerically. For example, invoice 12.50 and
        ' tendered 20 give 7.50, and a short payment gives a negative value.
        dms.datanumeric("Data", 3) = dms.datanumeric("Data", 2) - dms.datanumeric("Data", 1)

    End Sub

    Private Sub frmShowChangeGiven_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            Me.Close()
        Catch exError As Exception
            ' A failure while closing is logged rather than raised.
            WriteDiagnostics("frmShowChangeGiven_DmsButton1_Click - Error: " & exError.Message)
        End Try

    End Sub
End Class
