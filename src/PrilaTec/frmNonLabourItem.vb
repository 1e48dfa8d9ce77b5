''' <summary>
''' Holds one non-labour item in a single "NonLabourItem" record of the inherited dms store, with
''' description, price, nominal code and VAT code in fields 1 to 4. The constructor creates that
''' record and seeds it, and each property reads and writes the same field afterwards.
''' </summary>
Public Class frmNonLabourItem
    Inherits TalvoTia.frmDmsBase

    Sub New(Description As String, Price As String, Nominal As String, Vatcode As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If Vatcode = "" Then
            Vatcode = "1"
        End If
        ' The record has to exist before fields 1 to 4 are written below.
        dms.CreateRecordOnly("NonLabourItem")
        dms.data("NonLabourItem", 1, 0, 0) = Description
        dms.data("NonLabourItem", 2, 0, 0) = Price
        dms.data("NonLabourItem", 3, 0, 0) = Nominal
        dms.data("NonLabourItem", 4, 0, 0) = Vatcode

    End Sub


    Private Sub frmNonLabourItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    Public Property Description As String
        Get
            Return dms.data("NonLabourItem", 1, 0, 0)
        End Get
        Set(value As String)
            dms.data("NonLabourItem", 1, 0, 0) = value
        End Set
    End Property
    Public Property Price As String
        Get
            ' Price goes through datamr2 rather than data, unlike the other three properties.
            Return dms.datamr2("NonLabourItem", 2, 0, 0)
        End Get
        Set(value As String)
            dms.datamr2("NonLabourItem", 2, 0, 0) = value
        End Set
    End Property
    Public Property NominalCode As String
        Get
            Return dms.data("NonLabourItem", 3, 0, 0)
        End Get
        Set(value As String)
            dms.data("NonLabourItem", 3, 0, 0) = value
        End Set
    End Property
    Public Property VatCode As String
        Get
            Return dms.data("NonLabourItem", 4, 0, 0)
        End Get
        Set(value As String)
            dms.data("NonLabourItem", 4, 0, 0) = value
        End Set
    End Property
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated

    End Sub

End Class
