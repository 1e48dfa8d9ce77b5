' Read-only appraisal form logic that works on one in-memory "Appraisal" record held in dms,
' edited through numbered fields and written back through Save or btnSave. Approval and rejection
' stamp status fields, build a scratch "tmp" record for WIN.SALES.NOTIFY.APPROVAL, then save, and
' the form closes after an approval or a rejection. Text-box update and leave events feed RFLCalc
' and CalcOffer, which write derived figures back into the record and refresh the bound controls.
' A vehicle-type change or a reset saves, then replaces the whole record with the result of
' WIN.CUSTOMER.APPRAISAL.READ keyed by field 32, then repopulates the tables. Tab paint and click
' events load graphics, checks and attachments on demand, and closing the form saves unless _saved
' is set.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraEditors
Imports TalvoTia.frmDmsBase
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DorleVo.DmsButton
Imports DorleVo.DmsLabel
Imports JalriTo
Imports MinoZa
Imports DmsObjects
Imports PrideRel.Utils
Imports Plugins.Master.CAP_HPI.Vehicle_Valuation.Models
Imports Plugins.Master.Experian.Cap

Partial Public Class frmViewReadOnlyAppraisal
  Inherits TalvoTia.frmDmsBase

#Region "Generated Events"

  ''' <summary>
  ''' Copies vehicle lookup data into attribute 223 of the Appraisal record, one property per value
  ''' position from 1 to 44. Any exception while reading a property or storing it ends the copy at
  ''' that point, leaving the positions already written in place and the rest untouched.
  ''' </summary>
  Private Sub SaveVehicleData()
    Try
      With dms
        .data("Appraisal", 223, 1, 0) = VehicleData.Vehicle.AccelerationTo100KPHSecs
        .data("Appraisal", 223, 2, 0) = VehicleData.Vehicle.BodyStyle
        ' The code lists have every VM replaced by SVM before being stored into a single value
        ' position; the glass codes at position 20 get the same treatment.
        .data("Appraisal", 223, 3, 0) = VehicleData.Vehicle.CapCodesStringVal.Replace(VM, SVM)
        .data("Appraisal", 223, 4, 0) = VehicleData.Vehicle.CherishedTransferDate
        .data("Appraisal", 223, 5, 0) = VehicleData.Vehicle.CO2
        .data("Appraisal", 223, 6, 0) = VehicleData.Vehicle.ColourCurrent
        .data("Appraisal", 223, 7, 0) = VehicleData.Vehicle.CombinedMake
        .data("Appraisal", 223, 8, 0) = VehicleData.Vehicle.CombinedModel
        .data("Appraisal", 223, 9, 0) = VehicleData.Vehicle.CombinedTransmission
        .data("Appraisal", 223, 10, 0) = VehicleData.Vehicle.CombinedVIN
        .data("Appraisal", 223, 11, 0) = VehicleData.Vehicle.EngineCapacity
        .data("Appraisal", 223, 12, 0) = VehicleData.Vehicle.EngineNumber
        .data("Appraisal", 223, 13, 0) = VehicleData.Vehicle.FuelComsumptionUrbanColdMPG
        .data("Appraisal", 223, 14, 0) = VehicleData.Vehicle.FuelConsumptionCombined
        .data("Appraisal", 223, 15, 0) = VehicleData.Vehicle.FuelConsumptionCombinedMPG
        .data("Appraisal", 223, 16, 0) = VehicleData.Vehicle.FuelConsumptionExtraUrbanLtr100Km
        .data("Appraisal", 223, 17, 0) = VehicleData.Vehicle.FuelConsumptionExtraUrbanMPG
        .data("Appraisal", 223, 18, 0) = VehicleData.Vehicle.FuelConsumptionUrbanColdLtr100Km
        .data("Appraisal", 223, 19, 0) = VehicleData.Vehicle.FuelType
        .data("Appraisal", 223, 20, 0) = VehicleData.Vehicle.GlassCodesStringVal.Replace(VM, SVM)
        .data("Appraisal", 223, 21, 0) = VehicleData.Vehicle.GrossWeightKG
        .data("Appraisal", 223, 22, 0) = VehicleData.Vehicle.KerbWeightMin
        .data("Appraisal", 223, 23, 0) = VehicleData.Vehicle.LoadLengthForVans
        .data("Appraisal", 223, 24, 0) = VehicleData.Vehicle.MaximumSpeedMPH
        .data("Appraisal", 223, 25, 0) = VehicleData.Vehicle.MaximumTechnicallyPermissibleMass
        .data("Appraisal", 223, 26, 0) = VehicleData.Vehicle.ModelYear
        .data("Appraisal", 223, 27, 0) = VehicleData.Vehicle.NCAPAdult
        .data("Appraisal", 223, 28, 0) = VehicleData.Vehicle.NCAPChild
        .data("Appraisal", 223, 29, 0) = VehicleData.Vehicle.NCAPOverall
        .data("Appraisal", 223, 30, 0) = VehicleData.Vehicle.NCAPPedestrian
        .data("Appraisal", 223, 31, 0) = VehicleData.Vehicle.NCAPSafety
        .data("Appraisal", 223, 32, 0) = VehicleData.Vehicle.ParticulatesGtoKm
        .data("Appraisal", 223, 33, 0) = VehicleData.Vehicle.PayloadForVans
        .data("Appraisal", 223, 34, 0) = VehicleData.Vehicle.RegistrationDate
        .data("Appraisal", 223, 35, 0) = VehicleData.Vehicle.ScrappedRemovedMarker
        .data("Appraisal", 223, 36, 0) = VehicleData.Vehicle.ScrappingDate
        .data("Appraisal", 223, 37, 0) = VehicleData.Vehicle.ScrappingMarker
        .data("Appraisal", 223, 38, 0) = VehicleData.Vehicle.Seats
        .data("Appraisal", 223, 39, 0) = VehicleData.Vehicle.StartDateOfCurrentKeeper
        .data("Appraisal", 223, 40, 0) = VehicleData.Vehicle.TechPermMaxTowableMassOfTrailer_Braked
        .data("Appraisal", 223, 41, 0) = VehicleData.Vehicle.TechPermMaxTowableMassOfTrailer_Unbraked
        .data("Appraisal", 223, 42, 0) = VehicleData.Vehicle.UnladenWeightForVans
        .data("Appraisal", 223, 43, 0) = VehicleData.Vehicle.VrmCurr
        .data("Appraisal", 223, 44, 0) = VehicleData.Vehicle.WheelbaseForVans
      End With
    Catch
    End Try
  End Sub


#End Region

#Region "Properties"


#End Region

#Region "Public Methods"

  ''' <summary>
  ''' Does nothing beyond setting field 5 to "0" unless the sales-manager flag is set. With the flag
  ''' set and an empty field 4, it warns and exits before any field is changed.
  ''' </summary>
  Private Sub btnApplyApproval_Click(sender As Object, e As EventArgs)
    Try
      If _SalesManagerFlag Then
        If dms.data("Appraisal", 4) = "" Then
          DmsMsgbox("No Trade Value entered!", MsgBoxStyle.Exclamation, "Appraisal")
          Exit Sub
        End If
        Dim cust As New Customer
        cust.CustomerId = dms.data("Appraisal", 33)
        ' The status, approving staff number and date are written before btnSave is clicked, so
        ' the save sees them.
        dms.data("Appraisal", 5) = "1"
        dms.data("Appraisal", 6) = dmsuser.StaffNo
        dms.data("Appraisal", 7) = [Date]()

        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = ""
        dms.data("tmp", 2) = dms.data("Appraisal", 2)
        dms.data("tmp", 3) = dmsuser.StaffNo
        dms.data("tmp", 4) = "PX Appraisal Approved : "
        ' The note typed by the user is appended to the fixed prefix, so an empty note still sends
        ' "PX Appraisal Approved : ".
        dms.data("tmp", 4) = dms.data("tmp", 4) & dms.InputBox("Approval Note", "Note", "")
        ' Field 33 of the appraisal supplies the customer id; the Customer object is used only to
        ' carry it into tmp field 5.
        dms.data("tmp", 5) = cust.CustomerId
        dms.data("tmp", 6) = "1"
        dms.CallProg("WIN.SALES.NOTIFY.APPROVAL", dms.record("tmp"))
        ' Saving goes through the button's click handler, so whatever that handler does on save
        ' also runs here, and the form closes straight after.
        btnSave.PerformClick()
        Me.Close()
      Else
        dms.data("Appraisal", 5) = "0"
      End If

    Catch ex As Exception
      LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
    End Try

  End Sub

  ''' <summary>
  ''' Setting this to True immediately triggers a save through btnSave; setting it to False only
  ''' stores the value.
  ''' </summary>
  Public Property SalesmanagerFlag As Boolean
    Get
      Return _SalesManagerFlag
    End Get
    Set(ByVal value As Boolean)
      _SalesManagerFlag = value
      If value Then
        btnSave.PerformClick()
      End If
    End Set
  End Property

  ''' <summary>
  ''' Unlike approval, rejection needs no sales-manager flag and no trade value, and the form closes
  ''' in Finally even when an exception was logged.
  ''' </summary>
  Private Sub btnReject_Click(sender As Object, e As EventArgs)
    Try
      Dim cust As New Customer
      cust.CustomerId = dms.data("Appraisal", 33)
      ' Field 5 reads "1" while the notification is built and sent; it is overwritten with "2"
      ' afterwards, so the saved status of a rejected appraisal is "2".
      dms.data("Appraisal", 5) = "1"
      dms.data("Appraisal", 6) = dmsuser.StaffNo
      dms.data("Appraisal", 7) = [Date]()

      dms.CreateRecordOnly("tmp")
      dms.data("tmp", 1) = ""
      dms.data("tmp", 2) = dms.data("Appraisal", 2)
      dms.data("tmp", 3) = dmsuser.StaffNo
      dms.data("tmp", 4) = "PX Appraisal Rejected : "
      dms.data("tmp", 4) = dms.data("tmp", 4) & dms.InputBox("Rejection Note", "Note", "")
      dms.data("tmp", 5) = cust.CustomerId
      dms.data("tmp", 6) = "1"
      dms.CallProg("WIN.SALES.NOTIFY.APPROVAL", dms.record("tmp"))

      dms.data("Appraisal", 5) = "2"
      dms.data("Appraisal", 6) = dmsuser.StaffNo
      dms.data("Appraisal", 7) = [Date]()

      btnSave.PerformClick()

    Catch ex As Exception
      LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
    Finally
      Me.Close()
    End Try
  End Sub

  ''' <summary>
  ''' Field 32 is the key used to reload the record from the server and to list the appraisal's
  ''' attachments.
  ''' </summary>
  Public ReadOnly Property AppraisalNo As String
    Get
      Return dms.data("Appraisal", 32)
    End Get
  End Property

  Private Sub btnPrint_Click(sender As Object, e As EventArgs)
    PrintAppraisalForm()
  End Sub

  Public ReadOnly Property Appraisal As PrideRel.DynamicArray
    Get
      Appraisal = dms.record("Appraisal")
    End Get
  End Property

  ''' <summary>
  ''' Clears fields 25 and 28, saves, then replaces the whole record with a fresh read keyed by
  ''' field 32 and the user's staff number; anything not saved by then is gone from memory after the
  ''' replacement.
  ''' </summary>
  Private Sub QualaVelType1_DmsChanged()
    Try
      dms.data("Appraisal", 25) = ""
      dms.data("Appraisal", 28) = ""

      Save()
      dms.CreateRecordOnly("tmp")
      dms.data("tmp", 1) = dms.data("Appraisal", 32)
      dms.data("tmp", 2) = dmsuser.StaffNo
      dms.record("Appraisal") = dms.CallProg("WIN.CUSTOMER.APPRAISAL.READ", dms.record("tmp"))

      PopulateTables()
    Catch ex As Exception

      LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
    End Try

  End Sub

  ''' <summary>
  ''' Blanks the whole record except fields 32, 1, 2 and 10, which are restored from a copy taken in
  ''' tmp first. The blanked record is saved and then reloaded from the server, so every other field
  ''' comes back as the read returns it.
  ''' </summary>
  Private Sub btnReset_Click(sender As Object, e As EventArgs)
    Try
      If DmsMsgbox("Reset Appraisal?", MsgBoxStyle.YesNo, "Reset?") = MsgBoxResult.Yes Then
        dms.CreateRecordOnly("tmp")
        ' The copy must be taken before StringVal is cleared, otherwise the four kept fields would
        ' already be empty.
        dms.record("tmp") = dms.record("Appraisal")
        dms.record("Appraisal").StringVal = ""
        dms.data("Appraisal", 32) = dms.data("tmp", 32)
        dms.data("Appraisal", 1) = dms.data("tmp", 1)
        dms.data("Appraisal", 2) = dms.data("tmp", 2)
        dms.data("Appraisal", 10) = dms.data("tmp", 10)
        Save()
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = dms.data("Appraisal", 32)
        dms.data("tmp", 2) = dmsuser.StaffNo
        dms.record("Appraisal") = dms.CallProg("WIN.CUSTOMER.APPRAISAL.READ", dms.record("tmp"))
        PopulateTables()
      End If
    Catch ex As Exception

      LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
    End Try

  End Sub

  ''' <summary>
  ''' True only when field 5 is exactly "1"; a rejected ("2"), unapproved ("0") or empty status
  ''' gives False.
  ''' </summary>
  Public ReadOnly Property Approved As Boolean
    Get
      If dms.data("Appraisal", 5) = "1" Then
        Approved = True
      Else
        Approved = False
      End If
    End Get
  End Property

  ''' <summary>
  ''' These three boxes drive RFLCalc both on update and on leaving, and RFLCalc only computes once
  ''' all three hold text.
  ''' </summary>
  Private Sub DmsTextBox17_DmsUpdated() Handles DmsTextBox17.DmsUpdated
    RFLCalc()
  End Sub

  Private Sub DmsTextBox14_DmsUpdated() Handles DmsTextBox14.DmsUpdated
    RFLCalc()
  End Sub

  Private Sub DmsTextBox13_DmsUpdated() Handles DmsTextBox13.DmsUpdated
    RFLCalc()
  End Sub

  ''' <summary>
  ''' The preparation and price boxes recalculate through CalcOffer on update, but through RFLCalc,
  ''' which ends by calling CalcOffer, when focus leaves them.
  ''' </summary>
  Private Sub dmsTxtPrepPaint_DmsUpdated() Handles dmsTxtPrepPaint.DmsUpdated
    CalcOffer()
  End Sub

  Private Sub dmsTxtPrepMech_DmsUpdated() Handles dmsTxtPrepMech.DmsUpdated
    CalcOffer()
  End Sub

  Private Sub dmsTxtPrepInt_DmsUpdated() Handles dmsTxtPrepInt.DmsUpdated
    CalcOffer()
  End Sub

  Private Sub dmsTxtOfferPr_DmsUpdated() Handles dmsTxtOfferPr.DmsUpdated
    CalcOffer()
  End Sub

  Private Sub dmsTxtBookVal_DmsUpdated()
    CalcOffer()
  End Sub

  Private Sub dmsTxtMilAdj_DmsUpdated() Handles dmsTxtMilAdj.DmsUpdated
    CalcOffer()
  End Sub

  Private Sub dmsTxtGuidePr_DmsUpdated() Handles dmsTxtGuidePr.DmsUpdated
    CalcOffer()
  End Sub

  Private Sub DmsTextBox6_DmsUpdated() Handles DmsTextBox6.DmsUpdated

  End Sub

  Private Sub dmsTxtPrepPaint_Leave(sender As Object, e As EventArgs) Handles dmsTxtPrepPaint.Leave
    CalcOffer()
  End Sub

  Private Sub dmsTxtPrepMech_Leave(sender As Object, e As EventArgs) Handles dmsTxtPrepMech.Leave
    CalcOffer()
  End Sub

  Private Sub dmsTxtPrepInt_Leave(sender As Object, e As EventArgs) Handles dmsTxtPrepInt.Leave
    CalcOffer()
  End Sub

  Private Sub DmsTextBox13_Leave(sender As Object, e As EventArgs) Handles DmsTextBox13.Leave
    RFLCalc()
  End Sub

  Private Sub DmsTextBox14_Leave(sender As Object, e As EventArgs) Handles DmsTextBox14.Leave
    RFLCalc()
  End Sub

  Private Sub DmsTextBox17_Leave(sender As Object, e As EventArgs) Handles DmsTextBox17.Leave
    RFLCalc()
  End Sub

  Private Sub dmsTxtBookVal_Leave(sender As Object, e As EventArgs)
    RFLCalc()
  End Sub

  Private Sub dmsTxtMilAdj_Leave(sender As Object, e As EventArgs) Handles dmsTxtMilAdj.Leave
    RFLCalc()
  End Sub

  Private Sub dmsTxtGuidePr_Leave(sender As Object, e As EventArgs) Handles dmsTxtGuidePr.Leave
    RFLCalc()
  End Sub

  Private Sub dmsTxtOfferPr_Leave(sender As Object, e As EventArgs) Handles dmsTxtOfferPr.Leave
    RFLCalc()
  End Sub

  Private Sub DmsTextBox3_Leave(sender As Object, e As EventArgs)
    RFLCalc()
  End Sub

  Private Sub DmsCheckBox21_CheckedChanged(sender As Object, e As EventArgs)

  End Sub

  Private Sub dmsBtnRecalc_Click(sender As Object, e As EventArgs)

  End Sub

  ''' <summary>
  ''' Sums the paint, mechanical and interior preparation costs from fields 84, 85 and 86, stores
  ''' the sum in field 205 and returns it.
  ''' </summary>
  Private Function TotalPrep() As Double
    Dim paint As Double = 0
    Dim mech As Double = 0
    Dim interior As Double = 0
    TotalPrep = 0
    Try
      ' Parsed in order. A failure zeroes only that term, e.g. paint 100, mech "x",
      ' interior 25 gives 125.
      Double.TryParse(dms.data("Appraisal", 84), paint)
      Double.TryParse(dms.data("Appraisal", 85), mech)
      Double.TryParse(dms.data("Appraisal", 86), interior)
    Catch ex As Exception
    End Try
    TotalPrep = paint + mech + interior

    ' The total is written to field 205 and controls are refreshed so the displayed total matches
    ' the record.
    dms.data("Appraisal", 205) = TotalPrep
    dms.RefreshControls()
    Return TotalPrep
  End Function

  ''' <summary>
  ''' Writes (value / total) * miles into field 93, taking value from field 110, total from field
  ''' 109 and miles from field 108. For example 1200, 12 and 5 give 500. RFL stays 0 when total or
  ''' value is not positive, and when parsing fails, e.g. a total of "12.5", which Integer.Parse
  ''' rejects.
  ''' </summary>
  Private Sub RFLCalc()

    ' The flag stops a second RFLCalc from starting while one is still running.
    If _calculating Then Exit Sub
    _calculating = True

    Dim value As Double
    Dim total As Integer
    Dim miles As Integer

    Dim RFL As Double = 0

    Try
      ' If any of the three boxes is empty, field 93 is left as it was, but CalcOffer still runs.
      If DmsTextBox17.Text.Length > 0 Then
        If DmsTextBox14.Text.Length > 0 Then
          If DmsTextBox13.Text.Length > 0 Then
            Try
              Try
                value = Double.Parse(dms.data("Appraisal", 110))
                total = Integer.Parse(dms.data("Appraisal", 109))
                miles = Integer.Parse(dms.data("Appraisal", 108))

                If total > 0 Then
                  If value > 0 Then
                    RFL = (value / total) * miles
                  End If
                End If
                ' Both the normal path and the catch store RFL, so a parse failure records "0"
                ' rather than leaving an earlier figure.
                dms.data("Appraisal", 93) = RFL.ToString
              Catch ex As Exception
                dms.data("Appraisal", 93) = RFL.ToString
              End Try
            Finally
              dms.RefreshControls()
            End Try
          End If
        End If
      End If
      CalcOffer()
      _calculating = False
    Catch ex As Exception
      ShowError(ex.Message)
    End Try

  End Sub

  ''' <summary>
  ''' The offer recalculation currently consists only of recomputing and storing the preparation
  ''' total.
  ''' </summary>
  Private Sub CalcOffer()

    TotalPrep()

  End Sub

  Private Sub dmsBtnViewHPI1_Click(sender As Object, e As EventArgs)

  End Sub

  ''' <summary>
  ''' Vehicle data is repopulated on every repaint of this tab, whereas the two tabs below load only
  ''' once per form.
  ''' </summary>
  Private Sub tpVehData_Paint(sender As Object, e As PaintEventArgs) Handles tpVehData.Paint
    PopulateVehicleData()

  End Sub

  Private Sub tpCond_Paint(sender As Object, e As PaintEventArgs) Handles tpCond.Paint
    ' The flag is set before SetUpGraphics runs, so the set-up is not attempted again on later
    ' repaints even if it fails.
    If _grphPop = False Then
      _grphPop = True
      SetUpGraphics()
    End If
  End Sub

  Private Sub tpVehDetsCont_Paint(sender As Object, e As PaintEventArgs) Handles tpVehDetsCont.Paint
    If _overallAssPop = False Then
      _overallAssPop = True
      LoadVisualChecks()
    End If
  End Sub

  ''' <summary>
  ''' Saves first, then renders the car-condition panel to a file and asks for the "PX_APPRAISAL"
  ''' document for appraisal number field 32.
  ''' </summary>
  Private Sub PrintAppraisalForm()
    Save()
    Dim pnlPrinter As New JalriTo.PanelPrint(pnlCarCondition)
    Try
      ' The object returned by PrintPanel is disposed at once; only the file it leaves behind is
      ' used afterwards.
      pnlPrinter.PrintPanel().Dispose()
    Catch ex As Exception
      DmsMsgbox("Error lifting vehicle defect image for print: " & ex.Message, MsgBoxStyle.Critical, "Printing Error")
    End Try

    'Now print the Document.
    Try
      ' The document is requested only when the panel image file exists, so a failed capture above
      ' skips printing after its error message.
      If IO.File.Exists(pnlPrinter.PnlFileName) Then
        Dim Objects As New Functions
        dms.PleaseWait("Printing PX Appraisal Form... ")
        Objects.GetDocument("PX_APPRAISAL", dms.data("Appraisal", 32), True, dmsuser.BranchNo, False, 5, 1, True)
        dms.PleaseWaitClear()
      End If

    Catch ex As Exception
      DmsMsgbox("Error calling print module: " & ex.Message, MsgBoxStyle.Critical, "Printing Error")

    End Try
    pnlPrinter = Nothing
  End Sub

  ''' <summary>
  ''' Field 10 decides the layout: "6" shows the boat-name controls, and any value whose Val is
  ''' non-zero selects the van blueprint. For example "6" shows the boat fields and the van image,
  ''' while "" or "0" hides them and loads VehicleBlueprint.png.
  ''' </summary>
  Private Sub QualaVelType_DmsChanged() Handles QualaVelType.DmsChanged
    Try
      If dms.data("Appraisal", 10) = "6" Then
        lblBoatName.Visible = True
        dmsTxtBoatName.Visible = True
      Else
        lblBoatName.Visible = False
        dmsTxtBoatName.Visible = False
      End If
      dms.data("Appraisal", 25) = ""
      dms.data("Appraisal", 28) = ""

      Save()
      dms.CreateRecordOnly("tmp")
      dms.data("tmp", 1) = dms.data("Appraisal", 32)
      dms.data("tmp", 2) = dmsuser.StaffNo
      dms.record("Appraisal") = dms.CallProg("WIN.CUSTOMER.APPRAISAL.READ", dms.record("tmp"))
      PopulateTables()
    Catch ex As Exception
      LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
    End Try
    ' The image-swap steps run after the Try block, so they happen even when the reload failed and
    ' was logged.
    Dim oldImage As System.Drawing.Image = pbCar.Image
    If Val(dms.data("Appraisal", 10)) <> 0 Then
      pbCar.Image = System.Drawing.Image.FromFile(IO.Path.GetDirectoryName(Application.ExecutablePath) & "\vanBlueprint.png")
      _ctlClass.ImageFileName = "vanBlueprint.png"
    Else

      pbCar.Image = System.Drawing.Image.FromFile(IO.Path.GetDirectoryName(Application.ExecutablePath) & "\VehicleBlueprint.png")
      _ctlClass.ImageFileName = "VehicleBlueprint.png"
    End If
    ' The previous image is disposed only after the new one is assigned, so the picture box never
    ' shows a disposed image.
    If oldImage IsNot Nothing Then oldImage.Dispose()
    ' Annotations are cleared because they belong to the blueprint that has just been replaced.
    lvwAnnotation.Items.Clear()
  End Sub

  Private Sub DmsButton3_Click(sender As Object, e As EventArgs)
    PrintAppraisalForm()
  End Sub

  ''' <summary>
  ''' Selecting the attachments tab refreshes the file list and sets _attachmentsLoaded; the next
  ''' selection of another tab refreshes it once more and clears the flag. The provenance button is
  ''' visible only on the provenance tab.
  ''' </summary>
  Private Sub tabAppraisal_Click(sender As Object, e As EventArgs) Handles tabAppraisal.Click
    If tabAppraisal.SelectedTabPage.Name = tpVehDetsCont.Name Then
      DmsNewFileLibrary1.FileContext = DmsNewFileLibrary.NavigatorFile.Vehicle
      DmsNewFileLibrary1.refershList(AppraisalNo)
      _attachmentsLoaded = True
    Else
      If _attachmentsLoaded Then
        DmsNewFileLibrary1.FileContext = DmsNewFileLibrary.NavigatorFile.Vehicle
        DmsNewFileLibrary1.refershList(AppraisalNo)
        _attachmentsLoaded = False
      End If
    End If
    If tabAppraisal.SelectedTabPage.Name = tabProvenance.Name Then
      btnProv.Visible = True
    Else
      btnProv.Visible = False
    End If
  End Sub

  Private Sub dmsTxtmotExpires_DmsUpdated() Handles dmsTxtmotExpires.DmsUpdated

  End Sub

  Private Sub DmsTextBox23_DmsUpdated() Handles DmsTextBox23.DmsUpdated

  End Sub

  Private Sub gbOverallAssessment_Enter(sender As Object, e As EventArgs) Handles gbOverallAssessment.Enter

  End Sub

  ''' <summary>
  ''' Saves on close unless _saved is already set.
  ''' </summary>
  Private Sub frmAppraisal_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
    If Not _saved Then
      Save()
    End If
  End Sub

#End Region

#Region "Private Methods"

  Private Sub btnProvRefr_Click(sender As Object, e As EventArgs)
    'Refresh the HPI screen.
    Dim vehicleHpi As New Hpi
    ' The provenance view is redisplayed only when HpiCheck returns True, using fields 12 and 24
    ' with an empty second argument.
    If vehicleHpi.HpiCheck(dms.data("Appraisal", 12), "", dms.data("Appraisal", 24)) Then DisplayProvence()
  End Sub

  Private Sub btnProvPrint_Click(sender As Object, e As EventArgs)


  End Sub

  Private Sub tabAppraisal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabAppraisal.SelectedPageChanged

  End Sub

  Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

  End Sub

  Private Sub btnProv_Click(sender As Object, e As EventArgs) Handles btnProv.Click
    Dim vehicleHpi As New Hpi
    If vehicleHpi.HpiCheck(dms.data("Appraisal", 12), "", dms.data("Appraisal", 24)) Then DisplayProvence()
  End Sub

  Private Sub tabProvenance_Click(sender As Object, e As EventArgs) Handles tabProvenance.Click

  End Sub

  ''' <summary>
  ''' The service is built from values 1 and 2 of attribute 2 of the HpiParam record. The
  ''' registration is passed before the mileage, the reverse of this function's own parameter order.
  ''' </summary>
  Public Async Function GetCapValuationFromExperian(ByVal mileage As String, ByVal regNo As String) As Task(Of CapVehicleValuationResult)
    Dim experianService As New ExperianCapService(dms.data("HpiParam", 2, 1), dms.data("HpiParam", 2, 2))
    Return Await experianService.GetCapValuationAsync(regNo, mileage)
  End Function


#End Region

End Class
