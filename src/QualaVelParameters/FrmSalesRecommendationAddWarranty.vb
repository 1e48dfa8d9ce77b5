Public Class FrmSalesRecommendationAddWarranty
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("warranty")
    End Sub

    Public Sub New(description As String, maxMonths As Integer, maxMileage As Integer, maxClaim As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("warranty")
        ' Field numbers 1 to 4 match the Amc values of the "warranty" text boxes, so renumbering
        ' either side breaks which box shows which value.
        dms.set_data("warranty", 1, 0, 0, description)
        dms.set_data("warranty", 2, 0, 0, maxMonths)
        dms.set_data("warranty", 3, 0, 0, maxMileage)
        dms.set_data("warranty", 4, 0, 0, maxClaim)
    End Sub

    Public ReadOnly Property WarrantyData() As PrideRel.DynamicArray
        Get
            Return dms.get_record("warranty")
        End Get
    End Property

    ''' <summary>
    ''' Setting DialogResult closes a form shown with ShowDialog.
    ''' </summary>
    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        DialogResult = DialogResult.OK
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
    End Sub
End Class
