' Dialog holding one "breakdown" record (description, months, price, cost), optionally prefilled
' by the second constructor and exposed through BreakdownData once the user closes with Add or
' Cancel.
Imports PrideRel

Public Class FrmSalesRecommendationAddBreakdown

    Public Sub New()
        InitializeComponent()
        dms.CreateRecordOnly("breakdown")
    End Sub

    Public Sub New(description As String, months As Integer, price As String, cost As String)
        InitializeComponent()

        dms.CreateRecordOnly("breakdown")
        ' Record positions 1 to 4 take description, months, price and cost, in that order.
        dms.data("breakdown", 1) = description
        dms.data("breakdown", 2) = months
        dms.data("breakdown", 3) = price
        dms.data("breakdown", 4) = cost

    End Sub


    Public ReadOnly Property BreakdownData() As DynamicArray
        Get
            Return dms.record("breakdown")
        End Get
    End Property

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' Setting DialogResult closes a modal dialog and reports Add.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
