Imports DorleVo
Imports GalnoTra
Imports DmsManufacturerInterfaces
Imports PrideRel
Partial Public Class frmCreatePartShortRetail
	Inherits TalvoTia.frmDmsBase

    Sub New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Sub New(ByVal PartNo As String)

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        dms.CreateRecordOnly("Part")
        ' Field 1 matches the Amc of the disabled Part No box, so the part number can only come
        ' from this argument.
        dms.data("Part", 1, 0, 0) = PartNo
        ' The part is created at the signed-in user's branch.
        dms.data("Part", 7, 0, 0) = CStr(TalvoTia.frmDmsBase.dmsuser.BranchNo)
    End Sub

    Private Sub frmCreatePartShort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Public ReadOnly Property PartsRecord() As DynamicArray
        Get
            ' Filled only by a successful Create; read it after the dialog returns OK.
            Return dms.record("PartsDetail")
        End Get
    End Property

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Try
            dms.CreateRecordOnly("PartsDetail")
            dms.record("PartsDetail") = dms.CallProg("WIN.PARTS.CREATE.PART", dms.record("Part"))
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' On failure the dialog stays open with no result set, and the error is only written
            ' to diagnostics.
            MyBase.WriteDiagnostics("frmCreatePartShort_btnCreate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
