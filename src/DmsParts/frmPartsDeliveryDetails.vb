''' <summary>
''' Holds a parts invoice record, which is passed in and read back through Partsinvoice, while
''' DmsAddress1 loads an address once the form is shown.
''' </summary>
Public Class frmPartsDeliveryDetails
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal PartsInvoice As PrideRel.DynamicArray)

        ' This call is  required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("PartsInvoice")
        dms.Record("PartsInvoice") = PartsInvoice

    End Sub

    Public ReadOnly Property Partsinvoice() As PrideRel.DynamicArray
        Get
            Return Me.dms.Record("PartsInvoice")
        End Get
    End Property

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The Cancel button saves the address before closing rather than discarding it.
        DmsAddress1.SaveAddress()
        Me.Close()
    End Sub

    Private Sub frmPartsDeliveryDetails_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        DmsAddress1.GetAddress()

    End Sub
End Class
