' Collects the data for a part-exchange settlement posting and sends it to a back-end program. The
' constructor builds a "Vehicle" record from the caller's string and fills a "Data" parameter
' record from it, the stock number, today's date and the staff number. On load, the bank-account
' picker is shown only if the company's bank list is not empty. Post passes "Data" to the back-end
' program and closes the form only when the result reports success.
Imports DorleVo

Public Class frmPostSettlementCheque

    Private _StockNo As String

    Public Sub New(ByVal StockNo As String, ByVal VehicleDetails As String, ByVal PxNo As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        _StockNo = StockNo
        _PxNo = PxNo
        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", clsDmsData.ReadAction.NoAction) : dms.get_record("Vehicle").StringVal = VehicleDetails
        dms.createrecord("Data", "PARAMETERS", "JUNK", clsDmsData.ReadAction.NoAction)
        dms.set_data("Data", 1, 0, 0, _StockNo)
        dms.set_data("Data", 2, 0, 0, PxNo)
        dms.set_data("Data", 3, 0, 0, clsDmsData.Date)
        ' Fields 89 and 92 are read at value position PxNo, so each part-exchange on the vehicle
        ' has its own values.
        dms.set_data("Data", 4, 0, 0, dms.get_data("Vehicle", 89, PxNo, 0))
        dms.set_data("Data", 5, 0, 0, dms.get_data("Vehicle", 92, PxNo, 0))
        dms.set_data("Data", 7, 0, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
        dms.set_data("Data", 8, 0, 0, dms.get_data("Data", 4, 0, 0))
        ' Field 9 starts as today's date, but btnPost_Click overwrites it with Vehicle field 90
        ' before sending.
        dms.set_data("Data", 9, 0, 0, clsDmsData.Date)
        txtPxRegNo.Vmc = PxNo
        txtPxMake.Vmc = PxNo
        txtPxModel.Vmc = PxNo
        txtFinanceCo.Vmc = PxNo
        txtPxSettlementAgreementNo.Vmc = PxNo
    End Sub

    Private _PxNo As Integer

    Private Sub frmPostSettlementCheque_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtBankAccount.LookupItemName = "MULTIPLE.BANKS." & dmsuser.CompanyNo
        dms.createrecord("BankAccounts", "PARAMETERS", "MULTIPLE.BANKS." & dmsuser.CompanyNo, clsDmsData.ReadAction.ReadLocked)
        ' An empty second field means no bank list is set up, so the picker and its label are
        ' hidden.
        If dms.get_data("BankAccounts", 2, 0, 0) = "" Then
            bankLabel.Visible = False
            txtBankAccount.Visible = False
        Else
            txtBankAccount.DefaultValue = 0
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            MyBase.WriteDiagnostics("QualaVel.frmPostSettlementCheque.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnPost_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPost.Click
        Try
            dms.CreateRecordOnly("Result") : dms.set_data("Data", 9, 0, 0, dms.get_data("Vehicle", 90, _PxNo, 1))
            dms.set_record("Result", dms.CallProg("WIN.VEHICLES.POST.SETTLEMENT.CHEQUE", dms.get_record("Data")))
            ' Only a first field of exactly "1" counts as success. Otherwise the form stays open
            ' and shows the message from field 2.
            If dms.get_data("Result", 1, 0, 0) <> "1" Then
                clsDmsData.DmsMsgbox("Error Posting Settlement: " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Post Settlement")
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MyBase.WriteDiagnostics("QualaVel.frmPostSettlementCheque.btnPost_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
