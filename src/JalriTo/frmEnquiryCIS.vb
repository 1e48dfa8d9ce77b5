' Shows one customer information sheet as read-only text in a dialog with a Close button. The
' constructor keeps the enquiry, customer and sheet ids. On Load, IsNewSheet chooses between
' describing the sheet to be started and reading the stored sheet from the server. AppraisalNo and
' ForceNewCisCreation are read during Load, so they must be set before the form is shown.
Imports System.Windows.Forms

''' <summary>
''' The enquiry's customer information sheet (CIS). An existing sheet is read with
''' WIN.ENQUIRY.LOAD.CIS (attribute 1 = sheet id) and shown; "New" (or ForceNewCisCreation) starts
''' a new sheet for the enquiry, customer and appraisal given.
''' </summary>
Public Class frmEnquiryCIS
    Inherits TalvoTia.frmDmsBase

    Private ReadOnly _enquiryNo As String
    Private ReadOnly _customerId As String
    Private ReadOnly _cisId As String
    Private ReadOnly txtSheet As New TextBox
    Private WithEvents btnClose As New Button

    Public Property AppraisalNo As String = ""
    Public Property ForceNewCisCreation As Boolean

    Public Sub New(enquiryNo As String, customerId As String, cisId As String)
        _enquiryNo = enquiryNo
        _customerId = customerId
        _cisId = cisId
        Text = "Customer Information Sheet"
        ClientSize = New Size(520, 400)
        StartPosition = FormStartPosition.CenterParent
        txtSheet.Multiline = True
        txtSheet.ReadOnly = True
        txtSheet.ScrollBars = ScrollBars.Vertical
        txtSheet.SetBounds(12, 12, 496, 336)
        btnClose.SetBounds(408, 360, 100, 28) : btnClose.Text = "Close"
        Controls.AddRange(New Control() {txtSheet, btnClose})
        CancelButton = btnClose
    End Sub

    Public ReadOnly Property IsNewSheet As Boolean
        Get
            ' A sheet counts as new when forced, when no id was given, or when the id is the
            ' literal "New". Any other id, such as "17", is read from the server.
            Return ForceNewCisCreation OrElse _cisId = "" OrElse _cisId = "New"
        End Get
    End Property

    Private Sub frmEnquiryCIS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If IsNewSheet Then
                txtSheet.Text = "New sheet for enquiry " & _enquiryNo & ", customer " & _customerId &
                    If(AppraisalNo <> "", ", appraisal " & AppraisalNo, "")
            Else
                dms.CreateRecordOnly("cis")
                ' The sheet id goes into attribute 1 of a freshly created record, and the server's
                ' reply then replaces that record.
                dms.data("cis", 1, 0, 0) = _cisId
                dms.record("cis") = dms.CallProg("WIN.ENQUIRY.LOAD.CIS", dms.record("cis"))
                ' Attribute marks (char 254) become line breaks and value marks (char 253) become
                ' " | ", so each attribute shows on its own line with its values side by side.
                txtSheet.Text = "Sheet " & _cisId & vbCrLf & CStr(dms.record("cis")).Replace(ChrW(254), vbCrLf).Replace(ChrW(253), " | ")
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryCIS.Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
