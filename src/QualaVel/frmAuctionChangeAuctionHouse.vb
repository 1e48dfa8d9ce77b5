''' <summary>
''' Edits or deletes one auction-house record that the base form's dms object holds under the name
''' "House". The constructor loads the record and sets every bound control's Vmc to the same offSet;
''' the handlers then use that Vmc as the third index into fields 1 (description) and 2 (postcode).
''' Saving requires a non-empty description and a "1" reply from the location check before the
''' record is written.
''' </summary>
Public Class frmAuctionChangeAuctionHouse
    Inherits TalvoTia.frmDmsBase
    Sub New(ByVal offSet As Integer)
        InitializeComponent()
        dms.createrecord("House", "PARAMETERS", "BCA.ACCOUNT.NUMBER", DorleVo.clsDmsData.ReadAction.Read)

        txtDescription.Vmc = offSet
        txtPostCode.Vmc = offSet
        DmsLookup1.Vmc = offSet

    End Sub


    Private Sub frmAuctionChangeAuctionHouse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try

            If dms.data("House", 1, txtDescription.Vmc, 0) = "" Then
                dms.DmsMsgbox("Please enter a description", MsgBoxStyle.OkOnly, Nothing)
                Exit Sub
            End If

            dms.CreateRecordOnly("tmp")
            ' The postcode becomes the only field of a scratch "tmp" record, and the called
            ' program's reply replaces it.
            dms.data("tmp", 1, 0, 0) = dms.data("House", 2, txtPostCode.Vmc, 0)
            dms.record("tmp") = dms.callprog("WIN.AUCTION.CHECK.LOCATION", dms.record("tmp"))


            ' Any reply other than "1", including empty, blocks the save and keeps the form open.
            If dms.data("tmp", 1, 0, 0) = "1" Then

                ' Uppercasing comes after the check, so the check sees the postcode as typed.
                dms.data("House", 2, txtPostCode.Vmc, 0) = dms.data("House", 2, txtPostCode.Vmc, 0).ToUpper
                dms.writerecord("House")
            Else
                dms.DmsMsgbox("Postcode already exists. Please enter a new postcode or contact Helpdesk if you require this postcode to be added", MsgBoxStyle.OkOnly, Nothing)
                Exit Sub

            End If


            Me.Close()
        Catch ex As Exception
            ' Errors are only logged, and the form stays open.
            Me.WriteDiagnostics("QualaVel.Auction.frmAuctionChangeAuctionHouse_btnClose_Click. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            If dms.DmsMsgbox("Delete this auction house?", MsgBoxStyle.OkCancel, "Delete Auction House") = MsgBoxResult.Ok Then
                ' Both fields are cleared at the offset before writing, and the form closes even
                ' when the user cancels.
                dms.Delete("House", 1, txtDescription.Vmc, 0)
                dms.Delete("House", 2, txtPostCode.Vmc, 0)
                dms.WriteRecord("House")
            End If
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVel.Auction.frmAuctionChangeAuctionHouse_btnCancel_Click. Error :" & ex.Message, Nothing)
        End Try
    End Sub
End Class
