''' <summary>
''' Lets a user tick the factory options for one vehicle and sends the ticked set to the host
''' program. The constructor stores the stock number and a copy of the vehicle record under the
''' "Vehicle" key. On load, the options report fills from the vehicle's model, and rows already
''' present in vehicle field 107 are pre-ticked. Clicking a row toggles its tick. OK sends the stock
''' number and the ticked option codes to WIN.VEHICLE.UPDATE.FACTORY.OPTIONS.
''' </summary>
Public Class frmAddFactoryOption
   Inherits TalvoTia.frmDmsBase

   Private _StockNo As String

   Public Sub New(ByVal StockNo As String, ByVal VehicleRecord As PrideRel.DynamicArray)
       MyBase.new()
       InitializeComponent()
       _StockNo = StockNo
       ' The record must exist under "Vehicle" before it is assigned, because PopulateTable reads
       ' fields 1 and 107 from it.
       dms.CreateRecordOnly("Vehicle")
       dms.record("Vehicle") = VehicleRecord

   End Sub

   Private Sub frmAddFactoryOption_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
       Try
           ' PopulateTable is Async Sub and is not awaited, so this Try catches only failures
           ' before its first Await; later failures are logged inside PopulateTable.
           PopulateTable()
       Catch ex As Exception
           WriteDiagnostics("QualaVel.frmAddFactoryOption.Load() - Error: " & ex.Message)
       End Try
   End Sub

   Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
       Try
           dms.CreateRecordOnly("tmp")
           dms.data("tmp", 1) = _StockNo
           ' Only rows whose column-0 tick is True contribute their column-1 code to field 2 of
           ' the "tmp" record. Field 1 holds the stock number.
           For i As Integer = 0 To rptFactOpts.DataRowCount - 1
               If CBool(rptFactOpts.Item(i, 0)) = True Then
                   dms.data("tmp", 2, -1, 0) = rptFactOpts.Item(i, 1)
               End If
           Next

           dms.CallProg("WIN.VEHICLE.UPDATE.FACTORY.OPTIONS", dms.record("tmp"))
           ' The form closes only if the call succeeds; on an exception it stays open and the
           ' error is logged.
           Me.Close()
       Catch ex As Exception
           WriteDiagnostics("QualaVel.frmAddFactoryOption.btnOk_Click() - Error: " & ex.Message)
       End Try
   End Sub

   Private Sub rptFactOpts_Rowselected(ByVal rowno As Integer) Handles rptFactOpts.RowSelected2
       Try
           Dim tmpint As Integer = rptFactOpts.GridView1.GetRowHandle(rowno)
           ' Rows with a negative handle are ignored; every other click flips the tick in column
           ' 0. Errors here go to a message box rather than the diagnostics log.
           If tmpint >= 0 Then
               If CBool(rptFactOpts.Item(rowno, 0)) = True Then
                   rptFactOpts.Item(rowno, 0) = False
               Else
                   rptFactOpts.Item(rowno, 0) = True
               End If
           End If
       Catch ex As Exception
           MsgBox("Error selecting option: " & ex.Message & "! Please contact Helpdesk")
       End Try

   End Sub

   Private Async Sub PopulateTable()
       Try
           Dim ModelCode As String = Nothing
           Try
               ModelCode = dms.data("Vehicle", 1).Split(CChar("."))(0) & "." & dms.data("Vehicle", 1).Split(CChar("."))(1) & ".F.OPTS"
           Catch
           End Try
           ' The model record is read from VEHICLE.MODELS using vehicle field 1 as its key, and
           ' its field 23 is passed to the report program alongside that key.
           dms.createrecord("Model", "VEHICLE.MODELS", dms.data("Vehicle", 1))
           dms.CreateRecordOnly("tmpFOpt")
           dms.data("tmpFOpt", 1) = dms.data("Vehicle", 1)
           dms.data("tmpFOpt", 2) = dms.data("Model", 23)

           Await rptFactOpts.PopulateCallAsync("WIN.VEHICLE.FACT.OPT.REPORT", dms.record("tmpFOpt"))
           rptFactOpts.EditColumn(0, True)
           For i As Integer = 0 To rptFactOpts.DataRowCount - 1
               ' A row is pre-ticked when a case-sensitive search of vehicle field 107 for its
               ' code returns a position above zero.
               If dms.locate("Vehicle", rptFactOpts.Item(i, 1), 107, DorleVo.clsDmsData.OptionSet.CaseSensitive) > 0 Then
                   rptFactOpts.Item(i, 0) = True
               End If
           Next
       Catch ex As Exception
           WriteDiagnostics("QualaVel.frmAddFactoryOption.PopulateTable() - Error: " & ex.Message)
       End Try
   End Sub

End Class
