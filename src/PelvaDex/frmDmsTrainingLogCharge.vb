' Modal dialog whose three string properties read and write fields 1 to 3 of the inherited dms
' object's "Charge" record, so values can be preset before showing it and read back afterwards.
' Add closes it with OK and Cancel with Cancel, so DialogResult tells the two exits apart.
Imports DorleVo
Imports TalvoTia

Public Class frmDmsTrainingLogCharge
    Inherits TalvoTia.frmDmsBase

    Private Sub frmDmsTrainingLogCharge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Setting DialogResult before Close makes ShowDialog return OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Public Property Description As String
        Get
            Return dms.data("Charge", 1, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("Charge", 1, 0, 0) = Value
        End Set
    End Property
    Public Property Charge As String
        Get
            ' Field 2 goes through datamr2, unlike fields 1 and 3, which use data.
            Return dms.datamr2("Charge", 2, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.datamr2("Charge", 2, 0, 0) = Value
        End Set
    End Property
    Public Property Nominal As String
        Get
            Return dms.data("Charge", 3, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("Charge", 3, 0, 0) = Value
        End Set
    End Property

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            ' Any failure while closing is logged under the handler's name instead of propagating.
            Me.WriteDiagnostics("frmDmsTrainingLogCharge_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
