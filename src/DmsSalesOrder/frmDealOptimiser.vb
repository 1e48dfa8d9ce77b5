Public Class frmDealOptimiser
    Inherits TalvoTia.frmDmsBase

    Dim _SalesOrder As SalesOrder
    Dim _Vehicle As QualaVel.Vehicle
    Dim _Customer As JalriTo.Customer
    Dim _Px() As QualaVel.Vehicle

    Public Sub New(ByVal Deal As PrideRel.DynamicArray)
        MyBase.new()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
        dms.CreateRecordOnly("Deal")
        ' Every bound text box on the form has RecordName "Deal", so this record name must match
        ' theirs.
        dms.Record("Deal") = Deal

    End Sub

    Private Sub frmDealoptimiser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the bound controls from the deal record when the form loads.
        dms.refreshcontrols()
    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
