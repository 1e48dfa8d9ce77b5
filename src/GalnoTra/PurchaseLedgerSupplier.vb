' Loads, edits and saves one supplier account through a clsDmsData object, which the caller must
' assign via DmsObject before any account call. Setting AccountNo normalises the number with the
' company prefix, reads the account into the "PlAccount" record and copies it into "PlAccountBak".
' Later comparisons of those two records decide whether there are unsaved changes. Update writes
' the account back only when it differs from that copy. CreateAccount and any change of AccountNo
' first offer to save pending edits of the account already loaded.
Imports DorleVo
Imports System

Imports DorleVo.clsDmsData
Imports DorleVo.frmDmsPickup


Public Class PurchaseLedgerSupplier

  
    Private dmsuser As New DmsObjects.User(False)
    Friend dms As clsDmsData
    ''' <summary>
    ''' Declared after dmsuser so that object already exists here, because field initialisers run in
    ''' declaration order.
    ''' </summary>
    Private m_Company As String = dmsuser.CompanyNo

    Friend Property DmsObject() As clsDmsData
        Get
            Return dms
        End Get
        Set(ByVal value As clsDmsData)
            dms = value
        End Set
    End Property

    Sub DisplayAccount()
        

        Dim frm As New frmPurchaseLedgerAccount(Me)
        frm.ShowDialog()
    End Sub
    Function CreateAccount()

        ' Saves pending edits, then matches the backup to the record so the AccountNo setter below
        ' does not prompt a second time.
        If Me.m_AccountNo <> "" And dms.record("PlAccount").StringVal <> dms.record("PlAccountBak").StringVal Then
            If dms.record("PlAccount").StringVal <> dms.record("PlAccountBak").StringVal Then
                If clsDmsData.DmsMsgbox("Save Changes?", MsgBoxStyle.YesNo, "Supplier Update") = MsgBoxResult.Yes Then
                    Update()
                End If
            End If
            dms.record("PlAccountBak").StringVal = dms.record("PlAccount").StringVal
        End If
        ' Takes the next number from the "PL.ACCOUNT.NUMBER" counter as four digits (37 gives
        ' "0037"). The setter then adds the company prefix and loads that number.
        AccountNo = Format(CInt(dms.GetNextNumber("PL.ACCOUNT.NUMBER")), "0000")
        ' Blanks both records and names the account, so the new account differs from its empty
        ' backup and Update will write it.
        dms.record("PlAccount").StringVal = ""
        dms.record("PlAccountBak").StringVal = ""
        dms.data("PlAccount", 1, 0, 0) = "A New Account"
    End Function
    Public ReadOnly Property isAccountLoaded As Boolean
        Get
            If m_AccountNo = "" Then Return False Else Return True
        End Get
    End Property
    Sub Reset()
        m_AccountNo = ""
        dms.resetrecord("PurchaseLedgerId")
        dms.resetrecord("PlAccount")

        dms.RefreshControls()
       

    End Sub
    Private m_AccountNo As String
    Public Property AccountNo As String
        Get
            Return m_AccountNo
        End Get
        Set(ByVal Value As String)

            If m_AccountNo <> "" Then
                ' An empty backup, as left by CreateAccount, skips the save prompt.
                If dms.record("PlAccountBak").StringVal <> "" Then
                    If dms.record("PlAccount").StringVal <> dms.record("PlAccountBak").StringVal Then
                        If clsDmsData.DmsMsgbox("Save Changes?", MsgBoxStyle.YesNo, "Supplier Update") = MsgBoxResult.Yes Then
                            Update()
                        End If
                    End If
                End If
            End If

            ' Up to four characters are zero-padded to four; with company "01", "37" becomes
            ' "010037". Longer values gain the prefix only if they lack it.
            If Len(Value) < 5 Then
                Do
                    If Len(Value) < 4 Then Value = "0" & Value
                Loop Until Len(Value) = 4
                Value = m_Company & Value

            ElseIf Not Value.StartsWith(m_Company) Then
                Value = m_Company & Value
            End If

            m_AccountNo = Value

            ' NoEvents is held on only around the read, so RefreshControls runs with it off.
            dms.NoEvents = True


            dms.CreateRecordOnly("tmpAccount")
            dms.data("tmpAccount", 1, 0, 0) = Value
            dms.data("tmpAccount", 2, 0, 0) = dmsuser.CompanyNo

            ' The read program receives the account number in field 1 and the company in field 2.
            dms.record("PlAccount") = dms.CallProg("WIN.PL.READ.ACCOUNT", dms.record("tmpAccount"))

            dms.NoEvents = False

            dms.RefreshControls()


            ' Snapshot against which Update and the save prompts detect edits.
            dms.CreateRecordOnly("PlAccountBak")
            dms.record("PlAccountBak").StringVal = dms.record("PlAccount").StringVal

        End Set
    End Property

    ''' <summary>
    ''' Does nothing when no account is loaded or the record matches its snapshot.
    ''' </summary>
    Sub Update()
        If Me.m_AccountNo <> "" Then
            If dms.record("PlAccountBak").StringVal <> dms.record("PlAccount").StringVal Then
                dms.NoEvents = True
                dms.CreateRecordOnly("tmp")
                ' Stamps field 24 with the date and staff number before writing.
                dms.data("PlAccount", 24, 1, 0) = CStr(clsDmsData.Date())
                dms.data("PlAccount", 24, 2, 0) = dmsuser.StaffNo

                ' The write program receives the account number, an attribute mark, then the whole
                ' account record.
                dms.record("tmp").StringVal = m_AccountNo & clsDmsData.AM & dms.record("PlAccount").StringVal
                dms.CallProg("WIN.PL.WRITE.ACCOUNT", dms.record("tmp"))
                dms.NoEvents = False

            End If
        End If
    End Sub
    ''' <summary>
    ''' Empty passes; otherwise the value must be exactly 10 characters and not start with "GB". So
    ''' "1234567890" passes and "GB12345678" fails.
    ''' </summary>
    Friend Function isVatNoFormatOk() As Boolean
        If dms.data("PlAccount", 9, 12, 0) = "" Then
            Return True
        ElseIf dms.data("PlAccount", 9, 12, 0).Length <> 10 Then
            Return False
        ElseIf dms.data("PlAccount", 9, 12, 0).StartsWith("GB") Then
            Return False
        Else
            Return True
        End If
    End Function
    Sub PostInvoice()


        ' Same modal show, dispose and forced collection pattern as the ledger display.
        Dim frm As New frmPurchaseLedgerInvoicePost
        frm.ShowDialog()
        frm.Dispose()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

End Class
