' Fills appraisal fields on a read-only appraisal form from stored vehicle lookup data, then shows
' valuation figures and can lock the form's controls. LoadVehicleDetailFromFile reads the value
' lists held in ownedVehicle fields 75 to 77. When none of them holds more than one value, it
' falls back to LoadSavedHpi, which builds appraisal field 11 and fills further empty fields
' through HpiFieldCheck and _vdat. Otherwise it shows the CAP and Glass values and hands the
' extended values to PopulateExtended. Most routines collect trace text joined by AM, which is
' split and logged in a Finally block even after an error.
Imports System.Reflection
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports TalvoTia
Imports DorleVo
Imports DorleVo.clsDmsData
Imports MinoZa
Imports PrilaTec
Imports DmsObjects
Imports PrideRel
Imports Navigator.Core.Common

Partial Public Class frmViewReadOnlyAppraisal
 Inherits TalvoTia.frmDmsBase

 ' This procedure will get HPI data from SolvaTix populated on screen startup. This could possibly be changed to
 ' Get data from the Extended HPI fields if necessary
 Private Sub LoadSavedHpi()
  Dim MyEvent As String = "Enter LoadSavedHpi"

  ' Load saved HPI
  Dim HpiString As String = String.Empty
  Try
   ' Check if the HPI fields have been set (copy from Extended if so)
   If dms.data("Appraisal", 11) = "" Then
    ' Field 11 is filled only when empty. Hpi field 1 is tried first, then the extended sub-values
    ' 112.1 to 112.8. The extended values are used only if 112.1 itself is non-empty, so later
    ' filled parts are ignored when the first is blank.
    HpiString = dms.data("Hpi", 1)
    If HpiString = "" Then
     HpiString = dms.data("Appraisal", 112, 1)
     If HpiString <> "" Then
      ' Empty parts are appended too, so the built value always has eight VM-separated slots, for
      ' example "A" followed by seven VM separators when only 112.1 is set.
      For i As Integer = 2 To 8
       HpiString &= VM & dms.data("Appraisal", 112, i)
      Next
      dms.data("Appraisal", 11) = HpiString
     End If
    Else
     dms.data("Appraisal", 11) = HpiString
    End If
   End If

   ' Each call passes an appraisal field, the Hpi field that feeds it and the extended sub-value
   ' used as a fallback. For example, field 12 takes Hpi field 2, or 112.9 when Hpi field 2 is
   ' empty.
   MyEvent &= AM & "Checking HPI fields..."
   ' Now do any other background check of HPI data milage, colour etc.
   HpiFieldCheck(12, 2, 9)
   ' 11 is done above
   HpiFieldCheck(13, 3, 10)

   HpiFieldCheck(17, 7, 14)

   ' Now add a new block of fields for any new service json HPI vehicle data:
   If _vdat IsNot Nothing Then
    ' The _vdat values fill fields 56 to 58 only where they are still empty, so values already
    ' saved on the appraisal take precedence.
    With _vdat
     If dms.data("Appraisal", 56) = "" Then
      dms.data("Appraisal", 56) = .Vehicle.EngineCapacity.ToString
     End If

     If dms.data("Appraisal", 57) = "" Then
      dms.data("Appraisal", 57) = .Vehicle.FuelType.ToString
     End If

     If dms.data("Appraisal", 58) = "" Then
      dms.data("Appraisal", 58) = .Vehicle.FuelConsumptionCombinedMPG.ToString
     End If

    End With
   End If


  Catch ex As Exception
   ' The error is logged and recorded in the trace, and the method then returns normally. Fields
   ' filled before the failure stay set, and the caller is not told that the fill stopped part
   ' way.
   LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod().Name))
   MyEvent &= AM & "Error: " & ex.Message
  Finally
   LogMemberEvents(_CLSID, "LoadSavedHpi", MyEvent.Split(AM))
  End Try
 End Sub

 Private Sub HpiFieldCheck(ByVal AppraisalField As Integer, ByVal SolvaTixField As Integer, ByVal ExtField As Integer)
  Dim MyEvent As String = "Enter HpiFieldCheck"

  Try
   ' All three sources are read and logged before any decision, so the trace shows every candidate
   ' value even when nothing is written.
   Dim SolvaTix As String = dms.data("Hpi", SolvaTixField)
   Dim Extended As String = dms.data("Appraisal", 112, ExtField)
   Dim App As String = dms.data("Appraisal", AppraisalField)

   MyEvent &= AM & "SolvaTix=" & SolvaTix
   MyEvent &= AM & "Extended=" & Extended
   MyEvent &= AM & "Appraisal=" & App

   ' An appraisal value already present is never overwritten. SolvaTix is taken first, and the
   ' extended value only when SolvaTix is empty.
   If App = "" Then
    If SolvaTix = "" Then
     If Extended <> "" Then
      ' No SolvaTix & No Appraisal use extended
      dms.data("Appraisal", AppraisalField) = Extended
     End If
    Else
     ' No Appraisal but we have SolvaTix populated, always favour it.
     dms.data("Appraisal", AppraisalField) = SolvaTix
    End If
   End If
  Catch ex As Exception
   LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod().Name))
   MyEvent &= AM & "Error: " & ex.Message
  Finally
   LogMemberEvents(_CLSID, "HpiFieldCheck", MyEvent.Split(AM))
  End Try
 End Sub

 Private Sub LoadVehicleDetailFromFile(Optional ByVal offset As Integer = 0)
  Dim MyEvent As String = "Enter LoadVehicleDetailFromFile"

  Try
   ' Splitting on VM yields a one-element array for an empty or single-valued field, so a length
   ' of 1 means at most one value.
   Dim BGCapValues As String() = dms.data("ownedVehicle", 76).Split(VM)
   Dim BGGlassValues As String() = dms.data("ownedVehicle", 77).Split(VM)
   Dim BGExtValues As String() = dms.data("ownedVehicle", 75).Split(VM)

   MyEvent &= AM & "CAP=" & dms.data("ownedVehicle", 76)
   MyEvent &= AM & "GLASS=" & dms.data("ownedVehicle", 77)
   MyEvent &= AM & "EXT=" & dms.data("ownedVehicle", 75)

   ' The fallback is taken only when all three lists are single-valued. Exit Sub then skips the
   ' labels and PopulateExtended entirely, and LoadSavedHpi runs only when Appraisal 112 at index
   ' 0 is non-empty.
   If BGExtValues.Length = 1 And BGGlassValues.Length = 1 And BGCapValues.Length = 1 Then
    ' The web service interface is no longer available, so the values
    ' are loaded from the extended fields saved in the database instead.
    If dms.data("Appraisal", 112, 0).Length > 0 Then
     LoadSavedHpi() 'load saved values from the database
    End If
    Exit Sub
   End If

   ' No exit so continue navigator behaves as normal, restricting fields as it wishes

   Dim i As Integer

   ' The last non-empty entry wins, so the label and field 114 end up with it. For example, {"",
   ' "5000", ""} gives "5000", and an all-empty list leaves both unchanged.
   For i = 0 To BGCapValues.Length - 1
    If BGCapValues(i) <> "" Then
     lblCap.Text = BGCapValues(i)
     dms.data("Appraisal", 114) = BGCapValues(i)
    End If
   Next i

   For i = 0 To BGGlassValues.Length - 1
    If BGGlassValues(i) <> "" Then
     lblGlass.Text = BGGlassValues(i)
     dms.data("Appraisal", 113) = BGGlassValues(i)
    End If
   Next

   ' Only the label shows "n/a" for a zero value; appraisal fields 113 and 114 still hold "0".
   If lblCap.Text = "0" Then
    lblCap.Text = "n/a"
   End If
   If lblGlass.Text = "0" Then
    lblGlass.Text = "n/a"
   End If

   If BGExtValues.Length > 1 Then
    Call PopulateExtended(BGExtValues, offset)
   Else
    ' ReDim without Preserve creates 31 + offset slots that start as Nothing, so the loop sets
    ' each one to an empty string. With offset 2 that is 33 empty strings, which are passed with
    ' an offset of 0.
    ReDim BGExtValues(30 + offset)
    For t As Integer = 0 To BGExtValues.Length - 1
     BGExtValues(t) = String.Empty
    Next t
    PopulateExtended(BGExtValues, 0)
   End If

  Catch ex As Exception
   LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod().Name))
   MyEvent &= AM & "Error: " & ex.Message
  Finally
   LogMemberEvents(_CLSID, "loadVehicleDetailFromFile", MyEvent.Split(AM))
  End Try
 End Sub

 ''' <summary>
 ''' Disables the listed input types on each tab page, inside GroupBox or Panel children and inside
 ''' Panels nested one level deeper; controls below that depth are not reached. Each tab and each
 ''' top-level control has its own Try, so one failure does not stop the rest of the loop.
 ''' </summary>
 Private Sub LockDown()
  Dim MyEvent As String = "Enter LockDown"
  ' Purpose:
  ' Lock down fields for Stage 7 (Get Customer approval)
  For Each ctrlTab As DevExpress.XtraTab.XtraTabPage In tabAppraisal.TabPages
   Try
    For Each ctrl As Control In ctrlTab.Controls
     Try
      If TypeOf ctrl Is DmsTextBox Then
       ctrl.Enabled = False
      End If
      If TypeOf ctrl Is DmsComboBox Then
       ctrl.Enabled = False
      End If
      If TypeOf ctrl Is DorleVo.DmsModel Then
       ctrl.Enabled = False
      End If
      If TypeOf ctrl Is DmsCheckBox Then
       ctrl.Enabled = False
      End If
      If TypeOf ctrl Is PictureBox Then
       ctrl.Enabled = False
      End If
      If TypeOf ctrl Is RadioButton Then
       ctrl.Enabled = False
      End If
      If TypeOf ctrl Is ListView Then
       ctrl.Enabled = False
      End If
      If TypeOf ctrl Is ComboBox Then
       ctrl.Enabled = False
      End If
      If TypeOf ctrl Is DmsLookup Then
       ctrl.Enabled = False
      End If
      If TypeOf ctrl Is DmsButton Then
       ctrl.Enabled = False
      End If

      ' Or evaluates both TypeOf tests, which is harmless here because neither has side effects.
      If TypeOf ctrl Is GroupBox Or TypeOf ctrl Is Panel Then
       For Each ctrlGroup As Control In ctrl.Controls
        Try
         If TypeOf ctrlGroup Is DmsTextBox Then
          ctrlGroup.Enabled = False
         End If

         If TypeOf ctrlGroup Is DmsComboBox Then
          ctrlGroup.Enabled = False
         End If

         If TypeOf ctrlGroup Is DorleVo.DmsModel Then
          ctrlGroup.Enabled = False
         End If

         If TypeOf ctrlGroup Is DmsCheckBox Then
          ctrlGroup.Enabled = False
         End If

         If TypeOf ctrlGroup Is PictureBox Then
          ctrlGroup.Enabled = False
         End If

         If TypeOf ctrlGroup Is RadioButton Then
          ctrlGroup.Enabled = False
         End If

         If TypeOf ctrlGroup Is ListView Then
          ctrlGroup.Enabled = False
         End If

         If TypeOf ctrlGroup Is ComboBox Then
          ctrlGroup.Enabled = False
         End If

         If TypeOf ctrlGroup Is DmsLookup Then
          ctrlGroup.Enabled = False
         End If

         If TypeOf ctrlGroup Is DmsButton Then
          ctrlGroup.Enabled = False
         End If

         ' This innermost loop has no Try of its own, so an error on one control ends the rest of
         ' that Panel and is reported by the catch for the enclosing control.
         If TypeOf ctrlGroup Is Panel Then
          For Each GroupInGroup As Control In ctrlGroup.Controls
           If TypeOf GroupInGroup Is DmsTextBox Then
            GroupInGroup.Enabled = False
           End If

           If TypeOf GroupInGroup Is DmsComboBox Then
            GroupInGroup.Enabled = False
           End If

           If TypeOf GroupInGroup Is DorleVo.DmsModel Then
            GroupInGroup.Enabled = False
           End If

           If TypeOf GroupInGroup Is DmsCheckBox Then
            GroupInGroup.Enabled = False
           End If

           If TypeOf GroupInGroup Is PictureBox Then
            GroupInGroup.Enabled = False
           End If

           If TypeOf GroupInGroup Is RadioButton Then
            GroupInGroup.Enabled = False
           End If

           If TypeOf GroupInGroup Is ListView Then
            GroupInGroup.Enabled = False
           End If

           If TypeOf GroupInGroup Is ComboBox Then
            GroupInGroup.Enabled = False
           End If

           If TypeOf GroupInGroup Is DmsLookup Then
            GroupInGroup.Enabled = False
           End If

           If TypeOf GroupInGroup Is DmsButton Then
            GroupInGroup.Enabled = False
           End If
          Next
         End If

        Catch ex As Exception
         MyEvent &= AM & "Error [GroupBox Loop]: " & ex.Message
         LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod().Name))

        End Try
       Next
      End If
     Catch ex As Exception
      MyEvent &= AM & "Error [DevExpress.XtraTab.XtraTabPage Loop]: " & ex.Message
      LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod().Name))

     End Try
    Next
   Catch ex As Exception
    MyEvent &= AM & "Error [Tab Loop]: " & ex.Message
    LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod().Name))

   End Try
  Next
 End Sub

 ''' <summary>
 ''' _hpi.VrmSettings is cached the first time it is non-Nothing. The function reports whether the
 ''' cache is set, so it still returns True after _hpi later becomes Nothing.
 ''' </summary>
 Private Function GetVrmChkSettings() As Boolean

  Try
   If _hpi IsNot Nothing Then
    If _VrmChkSettings Is Nothing Then
     _VrmChkSettings = _hpi.VrmSettings
    End If
   End If


  Catch ex As Exception
   LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod().Name))

  End Try

  Return _VrmChkSettings IsNot Nothing

 End Function

 ''' <summary>
 ''' Returns the element at Number, or an empty string when the array is Nothing or the index is out
 ''' of range, with the exception logged. The result is typed Object but is always a String.
 ''' </summary>
 Private Function FieldValue(ByVal Arr() As String, ByVal Number As Integer) As Object
  Dim Temp As String = String.Empty
  Try
   Temp = Arr(Number)
  Catch ex As Exception
   LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod().Name))
  End Try
  Return Temp
 End Function

 Public Sub populateCapVal()
  ' All CAP labels update only when field 89 is non-empty. Current values get a "£" prefix, while
  ' the previous values from field 221 are shown as stored, with the date read through dataDate.
  If dms.data("Appraisal", 89) <> "" Then
   lblCapClean.Text = "£" & dms.data("Appraisal", 89, 1)
   lblCapAvg.Text = "£" & dms.data("Appraisal", 89, 2)
   lblCapBelowAvg.Text = "£" & dms.data("Appraisal", 89, 3)
   lblCapDatePrevious.Text = dms.dataDate("Appraisal", 221, 1)
   lblCapPreviousClean.Text = dms.data("Appraisal", 221, 2)
   lblCapPreviousAve.Text = dms.data("Appraisal", 221, 3)
   lblCapPreviousBelowAve.Text = dms.data("Appraisal", 221, 4)
  End If

 End Sub

 Private Sub populateGlassesVal()
  ' This follows the same pattern as populateCapVal, using field 91 for the current Glass values
  ' and field 222 for the previous values and their date.
  If dms.data("Appraisal", 91) <> "" Then
   lblGlassesAdjusted.Text = "£" & dms.data("Appraisal", 91, 1)
   lblGlassesTrade.Text = "£" & dms.data("Appraisal", 91, 2)
   lblGlassDatePrevious.Text = dms.dataDate("Appraisal", 222, 1)
   lblGlassPreviousAdj.Text = dms.data("Appraisal", 222, 2)
   lblGlassPreviousTrade.Text = dms.data("Appraisal", 222, 3)
  End If
 End Sub

End Class
