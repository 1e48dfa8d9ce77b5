''' <summary>
''' Holds a make number, a model number and a discount in the first three fields of a DMS record
''' named Data and returns them through read-only properties. The model description comes from the
''' lookup control's selected text. The constructor points the model lookup at the make's MODELS
''' list and disables it when a model number is already supplied; the close button is the only
''' action wired up here.
''' </summary>
Public Class frmIdsModelDiscount

#Region "New code"

    Public Sub New(ByVal MakeNo As Integer, ByVal modelno As String, ByVal discount As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Data")
        dms.data("Data", 1, 0, 0) = CStr(MakeNo)
        dms.data("Data", 2, 0, 0) = modelno
        dms.data("Data", 3, 0, 0) = discount

        ' Example: make 12 gives the lookup name 12.MODELS.
        txtModels.LookupItemName = MakeNo & ".MODELS"
        If modelno <> "" Then
            txtModels.Enabled = False
        End If

    End Sub

#End Region


#Region "Form events"

    Private Sub frmIdsModelDiscount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#End Region

#Region "Control events"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


#End Region

#Region "Properties"

    Public ReadOnly Property MakeNo() As String
        Get
            MakeNo = dms.data("Data", 1, 0, 0)
        End Get
    End Property

    Public ReadOnly Property ModelNo() As String
        Get
            ModelNo = dms.data("Data", 2, 0, 0)
        End Get
    End Property

    Public ReadOnly Property ModelDesc() As String
        Get
            ModelDesc = txtModels.SelectedText
        End Get
    End Property
    Public ReadOnly Property Discount() As String
        Get
            Discount = dms.data("Data", 3, 0, 0)

        End Get
    End Property


#End Region

End Class
