' Collects a replacement part for an existing product and submits a supersede request. The
' constructor seeds a "Supercede" record with the old product and description in fields 1 and 2.
' Choosing a part in the search dialog, or a DmsTextBox4 update, triggers PopulatePart, which
' fills field 4 with the part's description or "A New Part". Submitting adds staff and branch to
' fields 5 and 6 and sends the whole record to WIN.RETAIL.SUPERCEDE. Failures are only logged, so
' the form stays open.
Imports TalvoTia
Imports DorleVo


Public Class frmRetailSupercedeProduct
    Inherits TalvoTia.frmDmsBase

    Sub New(ByVal OldProduct As String, ByVal oldDescription As String)

        InitializeComponent()

        ' The record is created first so that the field assignments below have somewhere to go.
        Me.dms.CreateRecordOnly("Supercede")
        Me.dms.data("Supercede", 1) = OldProduct
        Me.dms.data("Supercede", 2) = oldDescription

    End Sub

    Private Sub frmRetailSupercedeProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        Try

            Using frmSearch As New frmSearchPart()

                If (frmSearch.ShowDialog() = Windows.Forms.DialogResult.OK) Then

                    Dim selectedPart As String

                    selectedPart = frmSearch.PartNo

                    ' The chosen part goes into field 3, which PopulatePart reads.
                    dms.data("Supercede", 3) = selectedPart

                    PopulatePart()

                End If

            End Using

        Catch ex As Exception

            WriteDiagnostics("frmRetailSupercedeProduct_btnSearch_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub PopulatePart()

        Try

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = dms.data("Supercede", 3)
            dms.data("tmp", 2) = TalvoTia.frmDmsBase.dmsuser.BranchNo

            dms.CreateRecordOnly("PartDetails")
            ' The part number and the user's branch are sent as a "tmp" record, and the reply
            ' replaces PartDetails.
            dms.set_record("PartDetails", dms.CallProg("WIN.PARTS.GET.DETAIL", dms.get_record("tmp")))

            ' A first reply field of "1" is treated as a found part, and its third field is used
            ' as the description.
            If dms.data("PartDetails", 1) = "1" Then

                dms.data("Supercede", 4) = dms.data("PartDetails", 3)
                btnSupercede.Enabled = True

            Else
                ' An unrecognised part still enables submission, with this placeholder as its
                ' description.
                dms.data("Supercede", 4) = "A New Part"
                btnSupercede.Enabled = True

            End If

        Catch ex As Exception

            WriteDiagnostics("frmRetailSupercedeProduct_PopulatePart - Error: " & ex.Message, Nothing)

        End Try


    End Sub

    Private Sub DmsTextBox4_DmsUpdated() Handles DmsTextBox4.DmsUpdated

        PopulatePart()

    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub btnSupercede_Click(sender As System.Object, e As System.EventArgs) Handles btnSupercede.Click

        Try

            dms.data("Supercede", 5) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            dms.data("Supercede", 6) = TalvoTia.frmDmsBase.dmsuser.BranchNo

            ' The result is closed as OK only if the call does not throw.
            dms.CallProg("WIN.RETAIL.SUPERCEDE", dms.get_record("Supercede"))
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception

            WriteDiagnostics("frmRetailSupercedeProduct_btnSupercede_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub

End Class
