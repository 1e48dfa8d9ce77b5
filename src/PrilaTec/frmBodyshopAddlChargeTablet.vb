' Edits one additional charge line of a job card held in dms. The constructor loads the record and
' points the description and charge boxes at the given line. Update closes the form only when both
' fields for that line are filled. Delete removes both fields before closing. The caller then
' reads the edited record back through JobCard.
Imports PrideRel
Public Class frmBodyshopAddlChargeTablet

    Public Sub New(ByVal JobCard As PrideRel.DynamicArray, ByVal LineNo As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        dms.CreateRecordOnly("JobCard")
        dms.record("JobCard") = JobCard
        ' Both boxes get the same line number, because both buttons read it from txtDescription
        ' alone.
        txtCharge.Vmc = LineNo
        txtDescription.Vmc = LineNo
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            Dim vmc As Integer
            vmc = txtDescription.Vmc

            ' Fields 191 and 192 at that line must both be non-empty; otherwise the form stays
            ' open.
            If dms.data("JobCard", 191, vmc, 0) = "" Or dms.data("JobCard", 192, vmc, 0) = "" Then
                Call DorleVo.clsDmsData.DmsMsgbox("Must enter a description and price!", MsgBoxStyle.Exclamation, "Bodyshop Job Addl Line")
            Else
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("btnUpdate_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Public ReadOnly Property JobCard As DynamicArray
        Get
            Return dms.record("JobCard")
        End Get
    End Property

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim vmc As Integer
            vmc = txtDescription.Vmc

            ' Both fields are removed together, so the description and price are cleared as a
            ' pair.
            Call dms.Delete("JobCard", 191, vmc, 0)
            Call dms.Delete("JobCard", 192, vmc, 0)

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("btnDelete_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
