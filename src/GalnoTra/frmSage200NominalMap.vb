''' <summary>
''' Edits a mapping between a nominal code and a Sage department and nominal, kept as fields 1 to 3
''' of a "Nominal" record held by DMS; the constructor creates that record, and the properties then
''' read and write it.
''' </summary>
Public Class frmSage200NominalMap

    Sub New()
        InitializeComponent()
        ' The record must exist before any property is read or written, since every property
        ' indexes into "Nominal".
        DMS.CreateRecordOnly("Nominal")
    End Sub

    Private Sub frmSageNominalMap_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Save only closes, like Cancel; the setters already write straight into the record.
        Me.Close()
    End Sub

    Public Property DmsNominalCode() As String
        Get
            DmsNominalCode = DMS.data("Nominal", 1, 0, 0)
        End Get
        Set(ByVal data As String)
            DMS.data("Nominal", 1, 0, 0) = data
        End Set
    End Property

    Public Property SageDepartment() As String
        Get
            SageDepartment = DMS.data("Nominal", 2, 0, 0)
        End Get
        Set(ByVal data As String)
            DMS.data("Nominal", 2, 0, 0) = data
        End Set
    End Property

    Public Property SageNominal() As String
        Get
            SageNominal = DMS.data("Nominal", 3, 0, 0)
        End Get
        Set(ByVal data As String)
            DMS.data("Nominal", 3, 0, 0) = data
        End Set
    End Property

End Class
