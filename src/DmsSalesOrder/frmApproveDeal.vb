''' <summary>
''' Dialog that both OK and Cancel simply close, so callers afterwards read the approval flag and
''' comment from fields 1 and 2 of the dms "tmp" record.
''' </summary>
Public Class frmApproveDeal

    Private Sub frmApproveDeal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Cancel shares this handler, so the form itself records no difference between the two
    ''' buttons.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click, btnCancel.Click

        Me.Close()

    End Sub

    Public ReadOnly Property ApprovalFlag() As String
        Get

            Return dms.datanumeric("tmp", 1)

        End Get
    End Property

    Public ReadOnly Property Comment() As String
        Get

            Return dms.data("tmp", 2)

        End Get
    End Property
End Class
