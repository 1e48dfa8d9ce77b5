' Edits one line of the branch's vehicle payment code parameters record. The constructor reads
' that record under the name "Bonus" and points both text boxes at the given line. Close checks
' that fields 1 and 2 of that line are filled before writing the record back, and Cancel closes
' without writing.
Imports DorleVo
Imports TalvoTia
Public Class frmReceipt
    '_______________________________________________________________________________________
    '_______________________________________________________________________________________
    Private _LineNo As Integer
    '_______________________________________________________________________________________
    Public Sub New(ByVal LineNo As Integer)

        InitializeComponent()

        ' The record key ends with the user's branch number, so each branch keeps its own set of
        ' payment codes; it is read fresh here, so this dialog writes back whatever state it
        ' loaded.
        dms.createrecord("Bonus", "PARAMETERS", "VEHICLES.PAYMENT.CODES." & TalvoTia.frmDmsBase.dmsuser.BranchNo, clsDmsData.ReadAction.read)
        txtDescription.Vmc = LineNo
        txtNomcode.Vmc = LineNo
        ' Kept so the Close check reads the same line the text boxes were given.
        _LineNo = LineNo
    End Sub
    '_______________________________________________________________________________________
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Try

            ' Both the description (field 1) and nominal code (field 2) must be non-empty;
            ' otherwise the dialog stays open and nothing is written.
            If dms.get_data("Bonus", 1, _LineNo, 0) = "" Or dms.get_data("Bonus", 2, _LineNo, 0) = "" Then
                clsDmsData.DmsMsgbox("All Fields must be filled in!", MsgBoxStyle.Exclamation, "Receipts Nominal Setup")
                Exit Sub
            End If

            ' The write happens only after validation passes, and the form closes only if the
            ' write does not throw.
            dms.WriteRecord("Bonus")

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmReceipts.btnClose_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    '_______________________________________________________________________________________
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmReceipts.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    '_______________________________________________________________________________________
End Class
