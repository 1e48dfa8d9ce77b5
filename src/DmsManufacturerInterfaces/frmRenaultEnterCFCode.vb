''' <summary>
''' Shows a part's number, description, quantity and CF code in a single "Part" record on dms, and
''' exposes that record's field 4 through CfCode.
''' </summary>
Public Class frmRenaultEnterCFCode

#Region " Windows Form Designer generated code "
    Public Sub New(ByVal PartNo As String, ByVal Description As String, ByVal Qty As String, ByVal CFCode As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        dms.CreateRecordOnly("Part")
        ' Fields 1 to 4 of the record's first row take the four arguments in order, and CfCode
        ' reads field 4, so these indexes must stay in step.
        dms.Data("Part", 1, 0, 0) = PartNo
        dms.Data("Part", 2, 0, 0) = Description
        dms.Data("Part", 3, 0, 0) = Qty
        dms.Data("Part", 4, 0, 0) = CFCode
    End Sub

#End Region

    Public ReadOnly Property CfCode() As String
        Get
            Return dms.Data("Part", 4, 0, 0)
        End Get
    End Property

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' OK only closes the form and does nothing with the entered value.
        Me.Close()
    End Sub
End Class
