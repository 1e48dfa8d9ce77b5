''' <summary>
''' Builds a "DealerTransfer" record in the shared dms store when the form is created, with the
''' stock number in field 1 and the current staff number in field 3. OK refuses to submit while
''' field 2 is empty. Otherwise it sends the whole record to WIN.VEHICLES.DEALER.TRANSFER and closes
''' only on success.
''' </summary>
Public Class frmDealerTransfer
    Public Sub New(ByVal Vehicle As PrideRel.DynamicArray, ByVal StockNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The record must exist before its fields are assigned, and OK submits it as it stands.
        dms.CreateRecordOnly("DealerTransfer")
        dms.data("DealerTransfer", 1) = StockNo
        dms.data("DealerTransfer", 3) = dmsuser.StaffNo

    End Sub

    Private Sub frmDealerTransfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmDealerTransfer.btnCancel_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            If dms.data("DealerTransfer", 2) = "" Then
                DmsMsgbox("Must Enter Dealers Name!", MsgBoxStyle.Exclamation, "Dealer Transfer")
            Else
                ' The program's reply is stored in Result. Field 1 "0" means failure, with the
                ' message in field 2. Any other value closes the form.
                dms.CreateRecordOnly("Result")
                dms.record("Result") = dms.CallProg("WIN.VEHICLES.DEALER.TRANSFER", dms.record("DealerTransfer"))
                If dms.data("Result", 1) = "0" Then
                    DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Dealer Transfer")
                Else
                    Me.Close()
                End If
            End If

        Catch ex As Exception
            ' Exceptions are only logged, so a failed call leaves the form open with no message
            ' shown.
            WriteDiagnostics("QualaVel.frmDealerTransfer.btnOk_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
