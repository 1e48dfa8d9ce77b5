Imports DorleVo
Imports DorleVo.clsDmsData

Public Class frmUpdateDeposit
    Private _StockNo As String
    Public PayLinkChk As Boolean

    Public Sub New(ByVal StockNo As String)
        MyBase.New()
        'form initialises components
        InitializeComponent()
        _StockNo = StockNo

    End Sub

    ''' <summary>
    ''' Field 1 of "Deposit" holds the stock number. Field 2 starts with the current deposit from
    ''' field 13 of the vehicle's price record, which is read without a lock.
    ''' </summary>
    Private Sub frmUpdateDeposit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            dms.createrecord("VehicleCosts", "VEHICLES.PRICES", _StockNo, clsDmsData.ReadAction.NotLocked)
            dms.CreateRecordOnly("Deposit")
            dms.set_data("Deposit", 1, 0, 0, _StockNo)
            dms.set_data("Deposit", 2, 0, 0, CStr(dms.get_sumdata("VehicleCosts", 13, 0, 0)))
        Catch ex As Exception
            WriteDiagnostics("frmUpdateDeposit_" & "frmUpdateDeposit_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Public Property DepositAmount As String

    Private Sub btnUpdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUpdate.Click
        Try
            ' The amount is captured before the update runs and is only published once it succeeds.
            ' If any step throws, the form stays open, the user is told, and DepositAmount and
            ' PayLinkChk keep their previous values.
            Dim newDeposit As String = dms.get_data("Deposit", 2, 0, 0)
            dms.CallProg("WIN.VEHICLE.SALESORDER.UPDATE.DEPOSIT", dms.get_record("Deposit"))
            DepositAmount = newDeposit
            PayLinkChk = PayViaEmailChk.Checked
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmUpdateDeposit_" & "btnUpdate_Click - Error: " & ex.Message, Nothing)
            DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub
End Class
