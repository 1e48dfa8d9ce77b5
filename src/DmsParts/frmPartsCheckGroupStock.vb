''' <summary>
''' Looks up one part and lists its stock across the group in DmsTable1. The part number sits in
''' field 1 of the Part record, set by the constructor or through txtPartNo. The search button and
''' the text box update call populatePart only when that field is not empty. populatePart adds the
''' branch, checks that the part exists, and then either fills the table or clears both records.
''' </summary>
Public Class frmPartsCheckGroupStock
    Inherits TalvoTia.frmDmsBase

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal PartNumber As String)

        ' This call is  required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.Data("Part", 1, 0, 0) = PartNumber
        ' Runs the lookup at once, so a form opened with a part number shows its stock without a
        ' search click.
        populatePart()
    End Sub

    Private Sub frmPartsCheckGroupStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            If dms.Data("Part", 1, 0, 0) <> "" Then
                populatePart()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartsCheckGroupStock_btnSearch_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub populatePart()
        Try
            dms.CreateRecordOnly("PartDetails")
            ' Field 2 carries the user's branch, which both server calls below receive with the
            ' part number.
            dms.Data("Part", 2, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.Record("PartDetails") = dms.CallProg("WIN.PARTS.GET.DETAIL", dms.Record("Part"))

            ' A first detail field of "0" marks an unknown part, and the records are reset so the
            ' rejected number is not reused.
            If dms.Data("PartDetails", 1, 0, 0) = "0" Then
                dms.DmsMsgbox("Invalid Part No!", MsgBoxStyle.Exclamation, "Invalid Part")
                dms.Data("Part", 1, 0, 0) = ""
                dms.ResetRecord("Part")
                dms.ResetRecord("PartDetails")
                txtPartNo.Focus()
            Else
                DmsTable1.PopulateCall("WIN.PARTS.GROUP.STOCK.CHECK", dms.Record("Part"))
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartsCheckGroupStock_populatePart - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtPartNo_DmsUpdated() Handles txtPartNo.DmsUpdated
        Try
            If dms.Data("Part", 1, 0, 0) <> "" Then
                populatePart()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartsCheckGroupStock_txtPartNo_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
