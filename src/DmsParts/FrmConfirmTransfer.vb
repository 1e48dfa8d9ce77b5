''' <summary>
''' Works as a confirmation dialog for a branch transfer: OK closes it with DialogResult.OK only
''' when a branch has been entered in the "Branch" field of dms and that branch differs from
''' dmsuser.BranchNo, while Cancel closes it with DialogResult.Cancel; the caller can preset
''' BranchNo beforehand and read BranchNo and Notes afterwards.
''' </summary>
Public Class frmConfirmTransfer
    Inherits TalvoTia.frmDmsBase

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' set lookup amc
        DmsLookup1.LookupAmc = dmsuser.BranchNo
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmConfirmTransfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' An empty branch value keeps the dialog open with a warning.
            If dms.get_data("Branch", 1, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Must Select Branch No!", MsgBoxStyle.Exclamation, "Branch Transfer")
                Exit Sub
            End If
            ' Transferring to the user's own branch is refused, so OK stays disabled in effect
            ' until another branch is chosen.
            If dms.get_data("Branch", 1, 0, 0) = dmsuser.BranchNo Then
                DorleVo.clsDmsData.DmsMsgbox("Cannot transfer to this Branch!", MsgBoxStyle.Exclamation, "Branch Transfer")
                Exit Sub
            End If
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmConfirmTransfer_btnOk_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmConfirmTransfer_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Public Property BranchNo() As String
        Get
            ' Reads the same slot that btnOk_Click validates.
            Return dms.get_data("Branch", 1, 0, 0)
        End Get
        Set(value As String)
            dms.set_data("Branch", 1, 0, 0, value)
        End Set
    End Property
    Public ReadOnly Property Notes() As String
        Get
            ' Notes come from the second item of the "Branch" field.
            Return dms.get_data("Branch", 2, 0, 0)
        End Get
    End Property
End Class
