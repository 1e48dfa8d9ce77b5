' Lets a user review and edit one stock vehicle's sale and cost lines, and its model, through
' calls to named server programs. On load, ReadData fetches the price record into the shared
' "Temp" record and PopulatePrices turns it into the "Prices" table shown in rptPrices. Grid edits
' change that table, and UpdateData maps it back into a "Data" record and sends it to
' WIN.VEHICLE.UPDATE.PRICES. UpdateData runs before adding a factory option, on the save button
' and on every close. The "Vehicle" and "VehicleBak" records let a model change be checked against
' the starting make and model.
Imports DorleVo.clsDmsData
Public Class frmUpdateVehicleSpecAndPrice
  Inherits TalvoTia.frmDmsBase

  ''' <summary>
  ''' Stock number sent as field 1 of every server call this form makes.
  ''' </summary>
  Private _StockNo As String

  ''' <summary>
  ''' Holds the one "Prices" table that PopulatePrices rebuilds and UpdateData reads back.
  ''' </summary>
  Private dsPrices As New DataSet
  Private dvPrices As New DataView
  Public Sub New(ByVal StockNo As String, ByVal VehicleRecord As PrideRel.DynamicArray)

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.

    dms.CreateRecordOnly("Vehicle")

    dms.record("Vehicle") = VehicleRecord

    dms.CreateRecordOnly("VehicleBak")

    ' VehicleBak keeps the starting vehicle record, so DmsModel2_Changed can compare the make and
    ' model against it.
    dms.record("VehicleBak") = dms.record("Vehicle")

    _StockNo = StockNo


  End Sub

  Private Sub frmUpdateFactoryOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Try

      Call ReadData()
      Call PopulatePrices()

      ' Field 41 equal to 1 marks a consigned vehicle; anything else skips the de-consign step.
      If dms.datanumeric("Vehicle", 41) = 1 Then
        If DmsMsgbox("Vehicle has been Consigned - 'De-Consign' ?", MsgBoxStyle.YesNo, "DeConsign Vehicle") = MsgBoxResult.No Then
          Me.Close()
          Exit Sub
        End If

        dms.CreateRecordOnly("tmp")
        dms.CreateRecordOnly("Result")

        dms.data("tmp", 1) = _StockNo
        dms.data("tmp", 2) = dmsuser.StaffNo
        dms.record("Result") = dms.CallProg("WIN.VEHICLES.DECONSIGN", dms.record("tmp"))

        ' A "0" in field 1 of the reply means failure, and field 2 holds the message; the form
        ' then closes.
        If dms.data("Result", 1) = "0" Then
          Call DmsMsgbox("Error Deconsigning Vehicle" & vbNewLine & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Deconsign Vehicle")
          Me.Close()
        End If
      End If
    Catch ex As Exception
      WriteDiagnostics("QualaVel.frmUpdateVehicleSpecAndPrice.Load() - Error: " & ex.Message)
    End Try

  End Sub




#Region "Updating Price Info"


  Private Sub ReadData()

    Try
      dms.CreateRecordOnly("Temp")

      dms.data("Temp", 1) = _StockNo

      ' The reply replaces the request in "Temp", and PopulatePrices reads fields 3 to 12 from it.
      dms.record("Temp") = dms.CallProg("WIN.VEHICLE.PRICE", dms.record("Temp"))


    Catch ex As Exception
      WriteDiagnostics("QualaVel.frmUpdateVehicleSpecAndPrice.ReadData() - Error: " & ex.Message)
    End Try

  End Sub

  Private Sub PopulatePrices()

    Try

      Dim dr As System.Data.DataRow

      Dim i As Integer


      dsPrices = New DataSet

      ' Line codes: 1 is the vehicle, 2 the multivalues of fields 7 to 9, 4 the delivery, and 3
      ' the multivalues of fields 11 and 12. Rows are added in the order 1, 2, 4, 3.
      With dsPrices.Tables.Add("Prices")

        With .Columns
          .Add("Line", GetType(String))
          .Add("SubLine", GetType(String))
          .Add("Description", GetType(String))
          .Add("Sale", GetType(Decimal))
          .Add("Cost", GetType(Decimal))
        End With

        .BeginLoadData()

        dr = .NewRow

        dr.Item("Line") = "1"
        dr.Item("SubLine") = "1"
        dr.Item("Description") = "Vehicle"
        dr.Item("Sale") = dms.data("Temp", 3)
        dr.Item("Cost") = dms.data("Temp", 4)

        .Rows.Add(dr)

        ' One row per value in field 8. For example, a count of 2 gives Line "2" rows with SubLine
        ' 1 and 2, and UpdateData uses SubLine as the index when writing back.
        For i = 1 To dms.Dcount("Temp", 8)

          dr = .NewRow

          dr.Item("Line") = "2"
          dr.Item("SubLine") = i
          dr.Item("Description") = dms.data("Temp", 7, i)
          dr.Item("Sale") = dms.data("Temp", 8, i)
          dr.Item("Cost") = dms.data("Temp", 9, i)

          .Rows.Add(dr)

        Next

        dr = .NewRow

        dr.Item("Line") = "4"
        dr.Item("SubLine") = "1"
        dr.Item("Description") = "Delivery"
        dr.Item("Sale") = dms.data("Temp", 5)
        dr.Item("Cost") = dms.data("Temp", 6)

        .Rows.Add(dr)


        For i = 1 To dms.Dcount("Temp", 11)

          dr = .NewRow

          dr.Item("Line") = "3"
          dr.Item("SubLine") = i
          dr.Item("Description") = dms.data("Temp", 11, i)
          ' These rows carry only a cost, so their sale is fixed at zero.
          dr.Item("Sale") = "0"
          dr.Item("Cost") = dms.datamr2("Temp", 12, i)

          .Rows.Add(dr)

        Next

        ' Accepting the loaded rows marks them unchanged; UpdateData still sends every row,
        ' changed or not.
        .AcceptChanges()

        .EndLoadData()

      End With

      dvPrices = dsPrices.Tables("Prices").DefaultView

      'bind the dataview to the report
      With rptPrices

        .DataSource = Nothing
        .DataSource = dvPrices
        .DataMember = "Prices"
        ' Hides the Line and SubLine columns; they stay in the table for UpdateData.
        .Splits(0).DisplayColumns(0).Visible = False
        .Splits(0).DisplayColumns(1).Visible = False
        ' Totals are taken over Sale (3) and Cost (4).
        .TotalCols = New String() {3, 4}
        .CalcTots()
      End With

    Catch ex As Exception
      WriteDiagnostics("QualaVel.frmUpdateVehicleSpecAndPrice.PopulatePrices() - Error: " & ex.Message)
    End Try

  End Sub

#End Region

  Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

    Try

      Select Case e.Button.Tag
        ' Tag "0" does nothing.
        Case "0"

        Case "1"
          'call the add option process
          Call AddFactOpt()
        ' Closing runs UpdateData again through the Closing handler.
        Case "99"
          Call UpdateData()
          Me.Close()

      End Select

    Catch ex As Exception
      WriteDiagnostics("QualaVel.frmUpdateVehicleSpecAndPrice.ToolBar1_ButtonClick() - Error: " & ex.Message)

    End Try

  End Sub

  Private Sub UpdateData()

    Try

      dms.CreateRecordOnly("Data")
      dms.data("Data", 1) = _StockNo

      For Each dr As DataRow In dsPrices.Tables(0).Rows

        Select Case CStr(dr.Item("Line"))
          Case "1"
            dms.datamr2("Data", 4) = dr.Item("Sale")
            dms.datamr2("Data", 5) = dr.Item("Cost")
          Case "2"
            Dim _Linenumber As Integer = dr.Item("SubLine")
            Try
              dms.data("Data", 8, _Linenumber) = dr.Item("Description")
            Catch
            End Try

            Try
              dms.datamr2("Data", 9, _Linenumber) = dr.Item("Sale")
            Catch
            End Try

            Try
              dms.datamr2("Data", 10, _Linenumber) = dr.Item("Cost")
            Catch
            End Try


          Case "3"
            ' These writes have no inner handler, so a failure jumps to the outer Catch and
            ' WIN.VEHICLE.UPDATE.PRICES is not called.
            Dim _Linenumber As Integer = CStr(dr.Item("SubLine"))

            dms.data("Data", 11, _Linenumber) = dr.Item("Description")
            dms.datamr2("Data", 12, _Linenumber) = dr.Item("Cost")

          Case "4"
            dms.datamr2("Data", 6) = dr.Item("Sale")
            dms.datamr2("Data", 7) = dr.Item("Cost")
        End Select

      Next

      dms.createrecord("Result", "PARAMETERS", "JUNK", ReadAction.mxAccept)

      dms.record("Result") = dms.CallProg("WIN.VEHICLE.UPDATE.PRICES", dms.record("Data"))

    Catch ex As Exception
      WriteDiagnostics("QualaVel.frmUpdateVehicleSpecAndPrice.UpdateData() - Error: " & ex.Message)
    End Try


  End Sub

  Private Sub AddFactOpt()

    Try
      ' Saves grid edits first, because ReadData and PopulatePrices below rebuild the table from
      ' the server and would drop them.
      Call UpdateData()

      Dim obj As New frmAddFactoryOption(_StockNo, dms.record("Vehicle"))
      obj.ShowDialog()
      obj.Dispose()

      Call ReadData()
      Call PopulatePrices()

    Catch ex As Exception
      WriteDiagnostics("QualaVel.frmUpdateVehicleSpecAndPrice.AddFactOpt() - Error: " & ex.Message)
    End Try

  End Sub


  Private Sub DmsModel2_Changed() Handles DmsModel2.Changed

    Try

      ' The old value is split on "." and the new one on VM. If either has fewer than two parts,
      ' the index throws, and the handler only logs it.
      Dim ModelOld = dms.data("VehicleBak", 1).Split(".")
      Dim ModelNew = dms.data("Vehicle", 1).Split(VM)

      ' Parts 0 and 1 are treated as make and model. VehicleBak is never refreshed, so later
      ' changes are still checked against the starting value.
      If ModelOld(0) <> ModelNew(0) Or ModelOld(1) <> ModelNew(1) Then
        'not allowed
        dms.data("Vehicle", 1) = dms.data("VehicleBak", 1)
        Call DmsMsgbox("Error : Make and Model cannot be changed by the process!", MsgBoxStyle.Exclamation, "Model Change")

        Exit Sub
      End If

      dms.CreateRecordOnly("tmp")


      dms.data("tmp", 1) = _StockNo
      dms.data("tmp", 2) = dms.data("Vehicle", 1)

      dms.CreateRecordOnly("Result")

      dms.record("Result") = dms.CallProg("WIN.VEHICLE.UPDATE.MODEL", dms.record("tmp"))

      ' A failed model update is only reported. The vehicle record is still reloaded below.
      If dms.data("Result", 1) = "0" Then
        Call DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Model Change")
      End If
      dms.resetrecord("tmp")

      dms.data("tmp", 1) = _StockNo

      dms.record("Vehicle") = dms.CallProg("WIN.VEHICLE.DETAILS", dms.record("tmp"))

    Catch ex As Exception
      WriteDiagnostics("QualaVel.frmUpdateVehicleSpecAndPrice.DmsModel2_Changed() - Error: " & ex.Message)
    End Try


  End Sub

  Private Sub rptPrices_RowSelected(RowNo As Integer) Handles rptPrices.RowSelected
    Try

      Dim editprice As New frmQualaVelEditCosts
      ' Column 2 is Description, 3 Sale and 4 Cost in the bound table.
      editprice._editCostName = rptPrices.Item(RowNo, 2)
      editprice._editCost = rptPrices.Item(RowNo, 4)
      editprice._editSale = rptPrices.Item(RowNo, 3)
      editprice.ShowDialog()
      If editprice.iscancled = False Then
        If IsNumeric(editprice._editSale) Then
          ' The dialog's value is divided by 100 before storing, so a returned 12345 becomes
          ' 123.45. A non-numeric or cancelled entry leaves the cell unchanged.
          rptPrices.Item(RowNo, 3) = editprice._editSale / 100
        End If
        If IsNumeric(editprice._editCost) Then
          rptPrices.Item(RowNo, 4) = editprice._editCost / 100
        End If
      End If

      editprice.Dispose()
      editprice = Nothing

      ' Recomputes the Sale and Cost totals after the edit.
      rptPrices.CalcTots()
    Catch ex As Exception
      WriteDiagnostics("QualaVel.frmUpdateVehicleSpecAndPrice.rptPRices_RowSelected() - Error: " & ex.Message)
    End Try
  End Sub

  Private Sub frmUpdateVehicleSpecAndPrice_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    ' Runs on every close, including the early closes in the Load handler after the de-consign
    ' step, so the price record is sent back each time.
    UpdateData()
  End Sub

  Private Sub rptPrices_Load(sender As Object, e As EventArgs) Handles rptPrices.Load

  End Sub
End Class
