' Looks up a typed part for the parts sales screen and fills the form from the result. LoadPart
' builds a pass-data record "tmp" from the part number, the invoice customer, the user's branch
' and staff and two flags, and sends it to the WIN.PARTS.DETAILS program. The reply replaces the
' PartDetail record. PartDetail is then checked for a supercession loop and for availability,
' copied into the Part record, and used to show or hide the form's controls. The Add Part button
' hands off to AddPart.
Imports DateTimeExtensions
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DmsInterfaces
Imports DmsManufacturerInterfaces

Partial Public Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

#Region "Variables"

    Private Const CLSID As String = "DmsParts.frmPartsSales"

#End Region

    Private Sub LoadPart(Optional ByVal ShowRealStock As Boolean = False)
        Dim sLog As String = "Enter LoadPart()" 'Detailed Logging
        ' This raw value is read before it is upper-cased, so the empty check and the "Part
        ' Number" diagnostic use the text as typed.
        Dim tmpPartNo As String = dms.data("Part", 1)
        Dim CustomerID As String

        If tmpPartNo = "" Then
            sLog += AM & "Exiting sub, no part number!" 'Detailed Logging
            LogMemberEvents(CLSID, ".LoadPart", sLog.Split(AM)) 'Detailed Logging
            WriteDiagnostics("Exiting sub, no part number!")
            Exit Sub
        End If

        Try
            dms.data("Part", 1) = dms.data("Part", 1).ToUpper
            _partNo = dms.data("Part", 1)
            WriteDiagnostics("Part Number [" & tmpPartNo & "]")
            dms.CreateRecordOnly("PartDetail")
            ' "tmp" is reset and its string cleared before each lookup, so no fields are left over
            ' from an earlier part.
            dms.CreateRecordOnly("tmp") 'Passdata Record
            dms.ResetRecord("tmp")
            dms.record("tmp").StringVal = ""

            CustomerID = dms.data("PartsInvoice", 25, 1)
            WriteDiagnostics("Invoice Customer ID = " & CustomerID)
            sLog += AM & "Inv.Cust=" & CustomerID 'Detailed Logging
            sLog += AM & "Part.Num=" & tmpPartNo 'Detailed Logging

            ' NoEvents stays on while tmp and PartDetail fields are written. It is turned off at
            ' the end of the lookup and again in Finally, which also covers every early Exit Sub.
            dms.NoEvents = True
            dms.data("tmp", 1) = dms.data("Part", 1) 'Part Number
            dms.data("tmp", 2) = dms.data("PartsInvoice", 25, 1) 'CustomerNumber
            dms.data("tmp", 3) = CStr(dmsuser.BranchNo) 'BranchNumber
            dms.data("tmp", 4) = dmsuser.StaffNo 'StaffNumber
            dms.data("tmp", 5) = "1" 'DisplayQtysFlg - no frmMessage screen
            If ShowRealStock Then
                dms.data("tmp", 6) = "1"
            Else
                dms.data("tmp", 6) = "0" 'ShowColumnsFlg - not currently used
            End If

            sLog += "Temp.Rec=" & dms.record("tmp").StringVal 'Detailed Logging
            WriteDiagnostics("Temp Rec = " & dms.record("tmp").StringVal)

            ' The whole PartDetail record is replaced by the reply. Every field read below comes
            ' from this call.
            dms.record("PartDetail") = dms.CallProg("WIN.PARTS.DETAILS", dms.record("tmp"))

            If dms.data("PartDetail", 46) = "1" Then
                Dim partsloop As String
                ' Builds a comma list from multi-value field 47. For example, values A, B and C
                ' give "A, B, C".
                partsloop = dms.data("PartDetail", 47, 1)
                For i As Integer = 2 To dms.Dcount("PartDetail", 47)
                    partsloop = partsloop & ", " & dms.data("PartDetail", 47, i)
                Next
                MsgBox("Error: Supercession loop detected! Parts:" & partsloop & vbCr & _
                     "Please correct supercessions on the part records in this list", MsgBoxStyle.Exclamation, _
                     "Parts Loop Supercession Detected")
                ' The screen is reset after a loop is reported, so no part from the loop stays
                ' loaded.
                ResetScreen()
                Exit Sub
            End If
            ' Field 43 equal to "0" stops the load before anything is copied into Part.
            If dms.data("PartDetail", 43) = "0" Then
                sLog += AM & "Invalid Part Number [" & dms.data("Part", 1) & "]" 'Detailed Logging
                LogMemberEvents(CLSID, ".LoadPart", sLog.Split(AM)) 'Detailed Logging

                WriteDiagnostics("Invalid Part Number [" & dms.data("Part", 1) & "]")
                clsDmsData.DmsMsgbox("Part not available for sale", MsgBoxStyle.Exclamation, "Part Number")
                Exit Sub
            End If

            sLog += AM & "Parts.Detail=" & dms.record("PartDetail").StringVal 'Detailed Logging
            WriteDiagnostics("PartDetail=" & dms.record("PartDetail").StringVal)
            ' Field 39, when present, is appended to field 7 after " / ".
            If dms.data("PartDetail", 39) <> "" Then dms.data("PartDetail", 7) = dms.data("PartDetail", 7) & " / " & dms.data("PartDetail", 39)
            ' When field 29 is 1, the Update Price button is disabled and _discountNextPart is
            ' cleared. Any other value enables the button.
            If dms.datanumeric("PartDetail", 29) = 1 Then
                WriteDiagnostics("Price Update Allowed! (ref PartDetail<29>=1)")
                sLog += AM & "Price updates allowed! (ref PartDetail<29>=1)"
                BtnUpdatePrice.Enabled = False
                _discountNextPart = False
            Else
                BtnUpdatePrice.Enabled = True
            End If
            dms.NoEvents = False

            dms.RefreshControls()


            ' CARRIAGE is forced to pass the field 1 check below, whatever the lookup returned.
            If dms.data("Part", 1).ToUpper = "CARRIAGE" Then
                dms.data("PartDetail", 1) = "1"
            End If

            If dms.data("PartDetail", 1) = "0" Then
                sLog += AM & "Invalid Part Number [" & dms.data("Part", 1) & "]" 'Detailed Logging
                LogMemberEvents(CLSID, ".LoadPart", sLog.Split(AM)) 'Detailed Logging
                WriteDiagnostics("Invalid Part Number [" & dms.data("Part", 1) & "]")
                clsDmsData.DmsMsgbox("Invalid Part Number", MsgBoxStyle.Exclamation, "Part Number")
                Exit Sub
            End If

            ' The part number is overwritten with PartDetail field 2, so the returned number
            ' replaces the one that was typed.
            dms.data("Part", 1) = dms.data("PartDetail", 2)  'Part No
            dms.data("Part", 4) = dms.data("PartDetail", 5)  'Description
            dms.data("Part", 2) = dms.data("PartDetail", 3)  'Stock
            dms.datanumeric("Part", 6) = dms.datanumeric("PartDetail", 31)  'Quantity 

            'Prompt for surcharge if available
            If dms.datanumeric("PartDetail", 20) = 0 Then
                LblSurcharge.Visible = False
                TxtSurcharge.Visible = False
                WriteDiagnostics("Surchage Allowed! (ref PartDetail <20>=0")
            Else
                LblSurcharge.Visible = True
                TxtSurcharge.Visible = True
            End If

            If dms.data("PartDetail", 26) <> "" Then
                BtnInfo.Visible = True
            Else
                BtnInfo.Visible = False
            End If

            If dms.data("PartDetail", 25) <> "" Then
                clsDmsData.DmsMsgbox(dms.data("PartDetail", 25), MsgBoxStyle.Information, "Parts Note")
            End If

            ' When a last sale price exists, the label shows the date from field 34 and the price
            ' from field 33 to two places. Otherwise CheckNegative fills the message instead.
            If dms.data("PartDetail", 33) <> "" Then
                LblMessage.Text = "Last sold to this customer on " & dms.dataDate("PartDetail", 34) & " at £" & dms.datamr2("PartDetail", 33)
                BtnLastInvValue.Visible = True
            Else
                CheckNegative()
            End If

            ' The Alternates button is shown only when field 37 is positive.
            If dms.datanumeric("PartDetail", 37) > 0 Then
                BtnAlternates.Visible = True
            Else
                BtnAlternates.Visible = False
            End If

            dms.data("Part", 8) = _jobNo
            WriteDiagnostics("JobNumber=" & _jobNo)
            BtnInvoiceNote.Enabled = True

            ' This only ever shows the button; nothing in this method hides it again.
            If dmsuser.HasPrivilege(IPrivilegeType.PartLocations) Then
                DmsButton2.Visible = True
            End If

        Catch ex As Exception
            sLog += AM & "Error: " & ex.Message 'Detailed Logging
            ' The exception is logged and not re-thrown, so a failed lookup leaves the form as far
            ' as it got.
            LogException(New DmsNavigatorException(ex.Message, ex, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod.Name))
        Finally
            dms.NoEvents = False
            ' Detailed log lines are built with the AM separator and split on it here, one entry
            ' per step.
            LogMemberEvents(CLSID, ".LoadPart", sLog.Split(AM)) 'Detailed Logging
            WriteDiagnostics("in LoadPart")
        End Try
    End Sub

    ''' <summary>
    ''' All of the add work happens in AddPart. This handler only writes a diagnostic first.
    ''' </summary>
    Private Sub btnAddPart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddPart.Click
        WriteDiagnostics("Adding part...")
        AddPart()
    End Sub

End Class
