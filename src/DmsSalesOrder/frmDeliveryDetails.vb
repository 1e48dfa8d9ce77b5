' Edits delivery details for a parts invoice: the constructor loads it as record "Inv", the
' address control reads from it when shown and saves before closing, and the two properties return
' fields 22 and 23 of that record.
Imports TalvoTia

Public Class frmDeliveryDetails
Inherits TalvoTia.frmDmsBase
    Public Sub New(ByVal PartsInvoice As PrideRel.DynamicArray)
        InitializeComponent()
        ' The name and address boxes are bound to record "Inv", so the invoice is loaded under it.
        dms.CreateRecordOnly("Inv")

        dms.record("Inv") = PartsInvoice
    End Sub

    Public ReadOnly Property DeliveryDetailsName() As String
        Get
            ' Read from the record on each call, so the result depends on whether the close
            ' button's save has run yet.
            Return Me.dms.data("Inv", 22, 0, 0)
        End Get
    End Property

    Public ReadOnly Property DeliveryDetailsAddress() As String
        Get
            Return Me.dms.data("Inv", 23, 0, 0)
        End Get
    End Property
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Saving comes before Close so any record changes it makes are in place once callers read
        ' the properties.
        DmsAddress1.SaveAddress()
        Me.Close()
    End Sub

    Private Sub frmDeliveryDetails_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Runs on Shown, after the constructor has loaded "Inv".
        DmsAddress1.GetAddress()
    End Sub
End Class
