' Stores an enquiry number and optional customer id, loads a Vehicle record for the enquiry on
' form load, and opens a modal delivery-booking dialog.
Imports TalvoTia
Imports DmsObjects.DmsStockObject
Imports DmsObjects

Public Class frmEnquirySalesProcessing
    Private _EnquiryNo As String
    Private frmBookDelivery As frmEnquiryBookDelivery
    Private _CustomerId As String

    Public Sub New(ByVal EnquiryNo As String)
        InitializeComponent()
        _EnquiryNo = EnquiryNo
    End Sub
    ''' <summary>
    ''' Without this overload, _CustomerId stays Nothing and is passed on as Nothing.
    ''' </summary>
    Public Sub New(ByVal EnquiryNo As String, Customer As String)
        InitializeComponent()
        _EnquiryNo = EnquiryNo
        _CustomerId = Customer
    End Sub

    Private Sub frmEnquirySalesProcessing_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A fresh tmp record carries the enquiry number in field 1 as the program's only input.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = _EnquiryNo
        dms.record("Vehicle") = dms.CallProg("WIN.ENQUIRY.SALES.PROCESSING", dms.record("tmp"))
    End Sub

    Private Sub BookDelivery_Click(sender As Object, e As EventArgs)
        ' A new dialog is built on each click, and this call blocks until it closes.
        frmBookDelivery = New frmEnquiryBookDelivery(_EnquiryNo, "", _CustomerId, "BOOKAMOVEMENT", True)
        frmBookDelivery.ShowDialog()
    End Sub

End Class
