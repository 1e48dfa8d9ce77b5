''' <summary>
''' Modal dialog for one vehicle feature: the constructor prepares a "Feature" record through dms,
''' and the read-only properties expose that record's fields plus the selected text of the two
''' lookups. BtnAdd and BtnCancel close it with OK or Cancel, so a caller should check DialogResult
''' before reading the properties.
''' </summary>
Public Class FrmAutoTraderAddVehicleFeature
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Feature")
    End Sub

    Public ReadOnly Property Descripiton As String
        Get
            ' Field 1 is read through dms.data, while the price properties use dms.datamr2 with
            ' fields 4 and 5.
            Return dms.data("Feature",1)
        End Get
    End Property
    Public ReadOnly Property [Type] As String
        Get
            ' Comes from the lookup control's selection, not from the Feature record.
            Return LkType.SelectedText
        End Get
    End Property
    Public ReadOnly Property Category As String
        Get
            Return LkCategory.SelectedText
        End Get
    End Property

    Public ReadOnly Property BasePrice As String
        Get
            Return dms.datamr2("Feature",4)
        End Get
    End Property
    Public ReadOnly Property VatTotal As String
        Get
            Return dms.datamr2("Feature", 5)
        End Get
    End Property

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
