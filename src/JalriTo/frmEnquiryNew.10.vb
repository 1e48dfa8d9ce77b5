Imports System.Data.SqlClient
Imports System.Diagnostics.Eventing.Reader
Imports System.Net.WebRequestMethods
Imports TalvoTia
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DorleVo.cDmsPriorityValues
Imports MinoZa
Imports DmsManufacturerInterfaces
Imports DmsManufacturerInterfaces.clsPlatefinderSKODA
Imports DmsObjects
Imports PrideRel
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmEnquiryNew
  Inherits TalvoTia.frmDmsBase

  ''' <summary>
  ''' OK from the dialog assigns a salesperson. Yes unassigns any salesperson and assigns the
  ''' chosen sales team.
  ''' </summary>
  Private Async Function ChooseSalesmanAsync() As Task
    Dim enquiryBefore As String = Nothing
    Try
      enquiryBefore = dms.record("Enquiry").StringVal
      Using fcsg As New frmChooseSalesGroup
        fcsg.ShowDialog()
        If fcsg.DialogResult = DialogResult.OK Then
          'manager selected a saleman
          dms.CreateRecordOnly("updateStaff")
          dms.data("updateStaff", 1) = _enquiryNo 'enquiry no
          ' Code 1 replaces an assigned salesperson. Code 3 replaces a sales team from field
          ' 114, which is cleared so the enquiry holds only the chosen staff member.
          If Not dms.data("Enquiry", 5).IsNullOrEmpty() Then
            dms.data("updateStaff", 2) = "1" 'appropriateness is 1
            dms.data("updateStaff", 3) = dms.data("Enquiry", 5) 'replace staff
          Else
            dms.data("updateStaff", 2) = "3" 'appropriateness is 3
            dms.data("updateStaff", 3) = dms.data("Enquiry", 114) 'replace staff
            dms.data("Enquiry", 114) = "" 'clear sales team data
          End If
          dms.data("Enquiry", 5) = fcsg.selectedStaff 'assign member of staff to enquiry
          dms.data("Enquiry", 34) = clsDmsData.Date
          ' This reads field 5 back, so it must stay after the assignment above.
          dms.data("updateStaff", 4) = dms.data("Enquiry", 5) 'get the staffno of the selected staff
          dms.data("updateStaff", 5) = "0" 'no date ($0) - forced assignment
          ' The Enquiry record is appended after an AM separator so the server routine receives
          ' the staff change and the enquiry together. This must stay after the Enquiry fields
          ' above are changed, or the routine gets the old staff and date.
          dms.record("updateStaff").StringVal = dms.record("updateStaff").StringVal & AM & dms.record("Enquiry").StringVal
          Await dms.CallProgAsync("WIN.SALES.ENQUIRY.CHANGE.STAFF", dms.record("updateStaff"))
        ElseIf fcsg.DialogResult = DialogResult.Yes Then
          'manager unassigned a saleman
          dms.CreateRecordOnly("updateStaff")
          dms.data("updateStaff", 1) = _enquiryNo  'enquiry no
          ' The current staff number is captured before field 5 is cleared below. Moving this
          ' after the clear would send an empty value.
          dms.data("updateStaff", 3) = dms.data("Enquiry", 5) 'replace staff
          If Not dms.data("Enquiry", 5).IsNullOrEmpty() Then
            'There are no (userfriendlydata3) matching staff (userfriendlydata2)
            dms.data("updateStaff", 2) = "2" 'appropriateness is 2
            dms.data("updateStaff", 3) = dms.data("Enquiry", 5) 'replace staff
            dms.data("Enquiry", 5) = "" 'unassign member of staff from enquiry
          Else
            dms.data("updateStaff", 3) = dms.data("Enquiry", 5) 'replace staff
            dms.data("updateStaff", 2) = "4" 'appropriateness is 4
          End If
          dms.data("Enquiry", 114) = fcsg.selectedGroup 'assign sales team
          dms.data("Enquiry", 34) = clsDmsData.Date
          dms.data("updateStaff", 4) = dms.data("Enquiry", 114) 'get selected sales team
          dms.data("updateStaff", 5) = "0" 'no date ($0) - forced assignment
          dms.record("updateStaff").StringVal = dms.record("updateStaff").StringVal & AM & dms.record("Enquiry").StringVal
          Await dms.CallProgAsync("WIN.SALES.ENQUIRY.CHANGE.STAFF", dms.record("updateStaff"))
        End If
      End Using
    Catch ex As Exception
      ' Any failure in this block, including the server call, is logged, shown to the user and
      ' not rethrown, and the local enquiry is restored to its earlier values.
      WriteDiagnostics($"Error disposing form: {ex.Message}")
      If enquiryBefore IsNot Nothing Then
        dms.record("Enquiry").StringVal = enquiryBefore
      End If
      XtraMessageBox.Show($"The staff change could not be saved: {ex.Message}", "Error", MessageBoxButtons.OK)
    End Try
  End Function

  ''' <summary>
  ''' Assign the enquiry to the current staff member
  ''' </summary>
  Private Async Function PickUpEnquiry() As Task
    'set the staff to current user
    dms.data("Enquiry", 5) = dmsuser.StaffNo
    dms.data("Enquiry", 31) = clsDmsData.Date
    ' The enquiry is saved before the server call and read back afterwards, so the screen shows
    ' whatever the routine changed.
    WriteEnquiryRecord()
    dms.CreateRecordOnly("updateStaff")
    dms.data("updateStaff", 1) = _enquiryNo    'enquiry no
    dms.data("updateStaff", 2) = "5"       'appropriate = 5
    dms.data("updateStaff", 4) = dms.data("Enquiry", 5) 'the staffno of the current user
    dms.data("updateStaff", 5) = "1"
    dms.record("updateStaff").StringVal = dms.record("updateStaff").StringVal & AM & dms.record("Enquiry").StringVal
    Await dms.CallProgAsync("WIN.SALES.ENQUIRY.CHANGE.STAFF", dms.record("updateStaff"))
    Await ReadEnquiryRecordAsync()
    PopulateSalesman()
    Await PopulateHistoryAsync()
  End Function

  Private Async Function PopulateLookupsAsync() As Task
    SetDefaultVehicleType()
  End Function

  Private Async Sub FrmEnquiry_Load() Handles MyBase.Load
    'show tab strip
    TabControl2.ShowTabHeader = DevExpress.Utils.DefaultBoolean.True

    Try
      'read the enquiry record
      If Not _isNewEnquiry Then
        Await PopulateAsync()
      End If


      ' The warning only appears when someone else has the enquiry open. Answering No closes the
      ' form and stops the load.
      If Not _openByOther.IsNullOrEmpty Then
        If Not _openByOther = dmsuser.StaffName Then
          If XtraMessageBox.Show(String.Format("This enquiry is being reviewed by {0}", _openByOther) & vbNewLine &
                       "Opening it could result in data loss by the other staff." & vbNewLine & vbNewLine &
                       "Continue?", "Warning", MessageBoxButtons.YesNo) = DialogResult.No Then
            Close()
            Exit Sub
          End If
        End If
      End If

      ' Claiming is only offered for unassigned enquiries on an editable screen.
      If dms.data("Enquiry", 5).IsNullOrEmpty AndAlso _readOnly = False Then
        If XtraMessageBox.Show("Assign enquiry to yourself?", "Unassigned enquiry", MessageBoxButtons.YesNo) = DialogResult.Yes Then
          'posting _readOnly into the manager - likely old record - so allow to grab for aftersales repeat repair (manager has read only, so sees this issue)
          Await PickUpEnquiry()
        End If
      End If


      ' This privilege only ever removes the ability to raise a sales order here. It never
      ' grants it.
      If dmsuser.HasPrivilege("1249") Then
        _canRaiseSO = False
      End If

      If dmsuser.HasPrivilege("1250") Then
        BtnQuote.Enabled = True
      Else
        BtnQuote.Enabled = False
      End If
      'populate the enquiry stage
      If dms.data("Enquiry", 4, 4) = "" Then
        dms.data("Enquiry", 4, 4) = 1
      End If
      lookupStage.LookupItemName = "DMS.SALES360.PIPELINE." & dms.data("Enquiry", 4, 4)

      'popluate lead type
      If dms.data("Enquiry", 4, 5) = "" Then
        dms.data("Enquiry", 4, 5) = 1
      End If

      'popluate enquiry source
      If Not dms.data("Enquiry", 4, 1).IsNullOrEmpty() Then
        ' Sub-sources are listed per source, so the list stays disabled until a source is set.
        LkpEnquirySubSource.LookupItemName = "ENQUIRY.SUB.SOURCE." & dms.data("Enquiry", 4, 1)
        LkpEnquirySubSource.Enabled = True
      Else
        LkpEnquirySubSource.LookupItemName = String.Empty
        LkpEnquirySubSource.Enabled = False
      End If

      'activate view vehicle if there is a vin
      If Not dms.data("Enquiry", 13, 0, 0).IsNullOrEmpty Then
        btnViewVehicle.Enabled = True
      End If

      If Not _manager Then
        txtCustomerPrice.Enabled = False
        ' Settlement stays enabled for all users.
        txtSettlement.Enabled = True 'As we need to enable settlement field when making payment from enquiry
        txtSiv.Enabled = False
      Else
        txtCustomerPrice.Enabled = True
        txtSettlement.Enabled = True 'As we need to enable settlement field when making payment from enquiry
        txtSiv.Enabled = True
      End If

      SetVehicleType()
      SetPxVehicleType()
      Dim HpiIntegration As New Hpi
      btnHpiLookup.Enabled = HpiIntegration.HpiEnabled
      If dms.RecordExists("Enquiry") Then
        If dms.data("Enquiry", 63, 0, 0).Length > 0 Then
          btnRibbonAppraisal.Enabled = True
          If dms.sumdata("Enquiry", 95) <> 0 Then
            ' The total is only rebuilt when the label still shows zero. A blank or
            ' non-numeric amount reads as "0.00" (datamr2), so it adds nothing.
            If lblTotRefurb.Text = "0.00" Then
              Dim refurb As Double = 0
              ' Multivalue positions are counted from 1.
              For i As Integer = 1 To dms.Dcount("Enquiry", 95)
                refurb += Double.Parse(dms.datamr2("Enquiry", 95, i))
              Next
              lblTotRefurb.Text = refurb.ToString("0.00")
            End If
          End If
        End If
        If dms.data("Enquiry", 65, 0, 0).Length > 0 Then
          DmsCheckBox1.enabled = True
        End If

        PopulateMultiPx() 'Populates the Part ex tab

      End If

      'activate vehicle required images
      dmsBtnVehicleRequiredImages.Enabled = dms.data("Enquiry", 13, 0, 0).Length > 0

      'fca compliance
      If dms.hasLicence("FCACOMPLIANCE") Then
        btnDemandsNeeds2.Enabled = True
      Else
        btnDemandsNeeds2.Enabled = False
      End If

      'Ford integration "fga" switched from fiestamobility
      If dms.hasLicence("FGAUK") Then
        ' This has its own Try so an integration error does not stop the remaining load steps.
        Try
          If NavigatorFga.ActiveService(dmsuser.BranchNo) Then
            If Not dms.data("Enquiry", 71).IsNullOrEmpty Then 'test drive
              ' Field 97 is set to "1" so the activity opens only once while the flag stays set.
              If Not dms.data("Enquiry", 97) = "1" Then ' flag to not run again
                FgaUkActivityOpen()
                dms.data("Enquiry", 97) = "1"
              End If
            End If
          End If
        Catch ex As Exception
          WriteDiagnostics($"Error checking for FGAUK integration: {ex.Message}")
        End Try
      End If

      'reef toggle
      If dms.hasLicence("Reef") Then
        lblReef.Visible = True
        dmsTxtReef.Visible = True
      End If

      'change title of tabpage with number of px veh so its easier to see
      If Not dms.data("Enquiry", 66, 1, 0).IsNullOrEmpty = True Then
        ' The shown count is Dcount plus one, e.g. a Dcount of 2 gives "Part Exchange(3
        ' vehicles)".
        tabPx.Text = "Part Exchange(" & dms.Dcount("Enquiry", 66, 0) + 1 & " vehicles)"
        dmsBtnMultiPxView.Enabled = True
      End If

      'set fca licence
      SetFcaLicence()

      ' This runs after the enabling steps above.
      If _readOnly Then
        SetReadOnlyScreen()
      End If
      Await PopulateLookupsAsync()
      InitializeMotorvise()
      CheckLogisticsStatus()
      'start autotrader buttons
      autotraderButtons()
      setStatusTicks()
      LoadImages()

      If dmsuser.HasLicence("VEHICLELOGISTICS") Then
        VehicleLogistics.Enabled = True
      End If

      ' An instant quote runs with the form hidden, and the form closes once the quote is done.
      If _CreateInstantQuote Then
        Me.Visible = False
        Quotation()
        Me.Close()
      End If
    Catch ex As Exception
      WriteDiagnostics($"frmEnquiry_Load - Error: {ex.Message}")
      XtraMessageBox.Show("The enquiry could not be loaded.", "Error", MessageBoxButtons.OK)
      If Not IsDisposed Then
        Close()
      End If
    End Try
  End Sub

  Private Async Sub LoadImages()
    PopulateImagesAsync()
  End Sub

End Class
