''' <summary>
''' Shows Ford billing details for a single invoice. The constructor puts the invoice number into
''' the shared "args" record, so it must run before Load, archiving or the report fill, which all
''' send that record to host programs. Load fills "billingRec" from one host program and then starts
''' the report fill without waiting for it. The archive button sends the same record to an archive
''' program and then closes the form.
''' </summary>
Public Class frmFordBillingEnquiry
#Region "Properties"
    Public Sub New(ByVal invoiceNo As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("args")
        ' The invoice number goes into field 1, value 0, subvalue 0, and the whole "args" record
        ' is what every later call passes on.
        dms.data("args", 1, 0, 0) = invoiceNo

    End Sub

#End Region
#Region "Form Load"
    Private Sub frmFordBilingEnquiry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any failure is only logged through WriteDiagnostics, so the form still opens with
        ' whatever was filled.
        Try
            dms.CreateRecordOnly("billingRec")
            dms.record("billingRec") = dms.CallProg("WIN.FORD.BILLING.DETAILS", dms.record("args"))

            ' THE REPORT IS FILLING NOW BY CALLING PHANTOM
            Call PopulateReportsAsync()

        Catch ex As Exception
            WriteDiagnostics("frmFordBillingEnquiry.frmFordBillingEnquiry_Load() - Error: " & ex.Message, Nothing)
        End Try

    End Sub
#End Region
#Region "Button Click"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        dms.CreateRecordOnly("request")
        ' The archive program gets the same "args" record, and the form closes straight after it
        ' returns.
        dms.record("request") = dms.CallProg("WIN.FORD.BILLING.DETAILS.ARCHIVE", dms.record("args"))
        Me.Close()
    End Sub
#End Region
    ''' <summary>
    ''' Because this is an Async Sub, Load goes on without waiting for the report call to finish.
    ''' </summary>
    Private Async Sub PopulateReportsAsync()
        Await PartsBillReport.PopulateCallPhantomAsync("WIN.FORD.BILLING.REPORT", dms.record("args"), False)
    End Sub
End Class
