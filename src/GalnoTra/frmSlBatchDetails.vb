' Collects a posting date and a second "Batch" field in a dialog; Continue checks the date and
' closes with OK, after which callers read NominalDate and BatchRef.
Imports DorleVo

Friend Class frmSlBatchDetails

    Inherits TalvoTia.frmDmsBase


    Public Sub New()
        MyBase.New()
        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        '--------------------------------------------------------------
        dms.createrecord("Batch", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateRecordOnly)

    End Sub

    Private Sub frmSlBatchDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnContine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContine.Click


        If dms.data("Batch", 1) = "" Then

            clsDmsData.DmsMsgbox("Must Enter Posting Date", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Nothing)
            Exit Sub
        End If

        ' A date equal to clsDmsData.Date passes, and only a later one is rejected.
        If dms.datanumeric("Batch", 1) > clsDmsData.Date Then
            clsDmsData.DmsMsgbox("Must be historical Date", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Nothing)
            Exit Sub

        End If




        DialogResult = DialogResult.OK

        Me.Close()
    End Sub

    Public ReadOnly Property NominalDate() As Integer
        Get
            Return dms.datanumeric("Batch", 1)
        End Get
    End Property

    Public ReadOnly Property BatchRef() As String
        Get
            Return dms.data("Batch", 2)
        End Get

    End Property

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        ' Cancel skips validation, so callers should check DialogResult before reading the
        ' properties.
        DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub
End Class
