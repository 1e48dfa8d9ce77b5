' Collects a description and price for a part-exchange awning into the "Px" record and turns them
' into a part via a server program. On OK, both fields must be non-empty. The user's branch number
' is then stamped into the record and it is sent to WIN.PARTS.ADD.PX.AWNING. The reply fills the
' "Awning" record, and on success its part number is stored before the dialog closes with OK.
Imports DorleVo.clsDmsData

Public Class frmPxAwning
    Inherits TalvoTia.frmDmsBase


#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub frmPxAwning_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Property Description() As String
        Get
            Return dms.data("Px", 1, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("Px", 1, 0, 0) = Value
        End Set
    End Property

    Public Property Price() As String
        Get
            Return dms.datamr2("Px", 5, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.datamr2("Px", 5, 0, 0) = Value
        End Set
    End Property

    ''' <summary>
    ''' Set only when the server reports success, so callers should read PartNo only after a
    ''' DialogResult of OK.
    ''' </summary>
    Private _PartNo As String
    Public Property PartNo() As String
        Get
            Return _PartNo
        End Get
        Set(ByVal Value As String)
            _PartNo = Value
        End Set
    End Property

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            If dms.data("Px", 1, 0, 0) = "" Or dms.data("Px", 5, 0, 0) = "" Then
                DmsMsgbox("Must enter a description and price!", MsgBoxStyle.Exclamation, "Part Exchange Awning")
                Exit Sub
            End If
            dms.CreateRecordOnly("Awning")
            dms.data("Px", 6, 0, 0) = dmsuser.BranchNo
            ' The server reply replaces the whole "Awning" record.
            dms.record("Awning") = dms.CallProg("WIN.PARTS.ADD.PX.AWNING", dms.record("Px"))
            ' Field 1 equal to "1" means success, and field 2 then holds the new part number;
            ' otherwise field 2 carries the error text.
            If dms.data("Awning", 1, 0, 0) = "1" Then
                _PartNo = dms.data("Awning", 2, 0, 0)
            Else
                DmsMsgbox("Error: " & dms.data("Awning", 2, 0, 0), MsgBoxStyle.Exclamation, "Part Exchange Awning")
                Exit Sub
            End If
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' Exceptions are only logged, so the dialog stays open with no DialogResult set.
            WriteDiagnostics("frmPxAwning_btnOk_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPxAwning_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

End Class
