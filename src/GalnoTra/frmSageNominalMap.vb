''' <summary>
''' A form that gets and sets three string values through dms.data, each under the "Nominal" name,
''' at indexes 1, 2 and 3, with the last two arguments always 0. The constructor calls
''' dms.CreateRecordOnly("Nominal") before any property can be used.
''' </summary>
Public Class frmSageNominalMap

    Public Sub New()
        InitializeComponent()
        ' Every property below reads or writes "Nominal" entries, so this call runs before a
        ' caller can reach them.
        dms.CreateRecordOnly("Nominal")
    End Sub

    Private Sub frmSageNominalMap_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ''close the form without updating the record
        Me.Close()
    End Sub

    ''' <summary>
    ''' Like Cancel, this only closes the form and writes no property itself.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Me.Close()

    End Sub

    Public Property DmsNominalCode As String
        Get
            Return dms.data("Nominal", 1, 0, 0)
        End Get
        Set(value As String)
            dms.data("Nominal", 1, 0, 0) = value
        End Set
    End Property

    Public Property SageDepartment As String
        Get
            Return dms.data("Nominal", 2, 0, 0)
        End Get
        Set(value As String)
            dms.data("Nominal", 2, 0, 0) = value
        End Set
    End Property

    Public Property SageNominal As String
        Get
            Return dms.data("Nominal", 3, 0, 0)
        End Get
        Set(value As String)
            dms.data("Nominal", 3, 0, 0) = value
        End Set
    End Property
End Class
