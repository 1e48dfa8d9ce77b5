' Loads, edits and saves one sales ledger customer account held in records of a clsDmsData store.
' Setting AccountNo normalizes the number, reads the account through a server program into
' SlAccount and copies it to SlAccountBak; any later difference between the two counts as unsaved
' changes. Update writes SlAccount back and resets the copy. AccountNo and CreateAccount both
' offer to save before switching accounts. DisplayAccount hands this object to the account form.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DmsObjects
Imports DmsObjects.User

Public Class SalesLedgerCustomer

    Dim dmsuser As New User(False)

    ''' <summary>
    ''' Company prefix read once from the current user when the object is built; AccountNo prepends
    ''' it to account numbers.
    ''' </summary>
    Dim m_Company As String = dmsuser.CompanyNo

    Friend dms As DorleVo.clsDmsData

    Dim m_AccountNo As String


    Public Sub New()
        MyBase.New()

        dms = New DorleVo.clsDmsData

    End Sub

    ''' <summary>
    ''' Shares the caller's store, so records such as SlAccount are seen by both.
    ''' </summary>
    Public Sub New(ByVal DmsControl As DorleVo.clsDmsData)
        MyBase.New()

        dms = DmsControl

    End Sub

    Friend Property DmsObject() As DorleVo.clsDmsData
        Get
            Return Me.dms
        End Get
        Set(ByVal Value As DorleVo.clsDmsData)
            Me.dms = Value
        End Set
    End Property

    Public Sub DisplayAccount()

        Dim form As New frmSalesLedgerAccount(Me)

        form.ShowDialog()
        form.Dispose()

    End Sub
    ''' <summary>
    ''' Offers to save pending edits, then makes the backup equal the account so the AccountNo
    ''' setter does not ask again. The next number is formatted to four digits: 7 becomes "0007",
    ''' then the setter adds the company prefix. Both records are cleared afterward.
    ''' </summary>
    Public Function CreateAccount()
        If Not AccountNo = "" Then
            If DmsObject.record("SlAccount").StringVal <> DmsObject.record("SlAccountBak").StringVal Then
                If DmsMsgbox("Save Changes?", MsgBoxStyle.YesNo, "Sales Ledger") = MsgBoxResult.Yes Then
                    Call Update()
                End If
            End If
            DmsObject.record("SlAccountBak").StringVal = DmsObject.record("SlAccount").StringVal
        End If
        AccountNo = Format(CInt(DmsObject.GetNextNumber("SL.ACCOUNT.NUMBER")), "0000")
        DmsObject.record("SlAccount").StringVal = ""
        DmsObject.record("SlAccountBak").StringVal = ""
    End Function

    Public ReadOnly Property isAccountLoaded() As Boolean
        Get
            If m_AccountNo = "" Then
                isAccountLoaded = False
            Else
                isAccountLoaded = True
            End If
        End Get
    End Property

    Public Property AccountNo() As String
        Get
            Return m_AccountNo
        End Get
        Set(ByVal value As String)
            If Not AccountNo = "" Then
                If dms.record("SlAccount").StringVal <> dms.record("SlAccountBak").StringVal Then
                    If DmsMsgbox("Save Changes?", MsgBoxStyle.YesNo, "Sales Ledger") = MsgBoxResult.Yes Then
                        Call Update()
                    End If
                End If
            End If
            ' Numbers under five characters are left-padded with zeros to four and prefixed, e.g.
            ' "12" becomes "0012" and then company & "0012". Longer ones are prefixed only when
            ' they do not already start with the company.
            If Len(value) < 5 Then
do1:
                If Len(value) < 4 Then
                    value = "0" & value
                    GoTo do1
                End If
                If Not Len(value) = 4 Then GoTo do1
                value = m_Company & value
            Else
                If Not value.StartsWith(m_Company) Then value = m_Company & value
            End If


            m_AccountNo = value
            dms.resetrecord("SlAccount")
            dms.CreateRecordOnly("SlAccount")
            dms.CreateRecordOnly("tmpAccount")
            dms.data("tmpAccount", 1, 0, 0) = value
            ' Events are held off while the record is loaded and rewritten, then controls are
            ' refreshed once at the end.
            dms.NoEvents = True
            dms.record("SlAccount") = dms.CallProg("WIN.SL.READ.ACCOUNT", dms.record("tmpAccount"))
            Try
                ' Splits value 3 of field 9 into a working pair: subvalue 1 holds the number and
                ' subvalue 2 a mode that Update turns back into the stored form. "2.30" becomes
                ' mode 2 with 30; an empty value becomes 28 with mode 1; a "+" form gets mode 4
                ' with subvalue 1 as an integer; anything else gets mode 0.
                If dms.data("SlAccount", 9, 3, 1).IndexOf(".") <> -1 Then
                    dms.data("SlAccount", 9, 3, 2) = dms.data("SlAccount", 9, 3, 1).Split("."c)(0)
                    dms.data("SlAccount", 9, 3, 1) = dms.data("SlAccount", 9, 3, 1).Split("."c)(1)
                Else
                    If dms.data("SlAccount", 9, 3, 1) = "" Then
                        dms.data("SlAccount", 9, 3, 1) = 28
                        dms.data("SlAccount", 9, 3, 2) = 1
                    Else
                        If dms.data("SlAccount", 9, 3, 0).StartsWith("+") Then
                            dms.data("SlAccount", 9, 3, 1) = CInt(dms.data("SlAccount", 9, 3, 1))
                            dms.data("SlAccount", 9, 3, 2) = 4
                        Else
                            dms.data("SlAccount", 9, 3, 2) = 0
                        End If
                    End If
                End If
            Catch ex As Exception
                ' Applies the same non-dot rules if the split above throws.
                If dms.data("SlAccount", 9, 3, 1) = "" Then
                    dms.data("SlAccount", 9, 3, 1) = 28
                    dms.data("SlAccount", 9, 3, 2) = 1
                Else
                    If dms.data("SlAccount", 9, 3, 0).StartsWith("+") Then
                        dms.data("SlAccount", 9, 3, 1) = CInt(dms.data("SlAccount", 9, 3, 1))
                        dms.data("SlAccount", 9, 3, 2) = 4
                    Else
                        dms.data("SlAccount", 9, 3, 2) = 0
                    End If
                End If
            End Try
            If dms.data("SlAccount", 9, 1, 0) = "" Then dms.data("SlAccount", 9, 1, 0) = "0"
            dms.CreateRecordOnly("SlAccountBak")
            ' The backup is taken after normalizing, so a freshly loaded account shows no unsaved
            ' changes.
            dms.record("SlAccountBak").StringVal = dms.record("SlAccount").StringVal
            dms.NoEvents = False
            dms.RefreshControls()

        End Set
    End Property
    ''' <summary>
    ''' Drops the first two characters, returning "" when the number is shorter than two.
    ''' </summary>
    Public ReadOnly Property ShortAccountNo() As String
        Get
            If m_AccountNo = "" Then Return ""
            Try
                Return m_AccountNo.Remove(0, 2)
            Catch ex As Exception
                Return ""
            End Try
        End Get

    End Property

    Public Sub Update()

        If m_AccountNo = "" Then Exit Sub
        ' Writes only when an account is loaded and SlAccount differs from its backup.
        If Not (dms.record("SlAccountBak").StringVal <> dms.record("SlAccount").StringVal) Then Exit Sub
        dms.NoEvents = True
        Dim savedAccount As String = dms.record("SlAccount").StringVal
        ' Reverses the split done on load. Mode 4 becomes "+" plus the number, and any other
        ' nonzero mode becomes mode.number (mode 2 with 30 gives "2.30"). Mode 0 leaves the value
        ' as is. The mode subvalue is then removed from what is written.
        If dms.data("SlAccount", 9, 3, 2) <> "0" Then
            If dms.data("SlAccount", 9, 3, 2) = "4" Then
                dms.data("SlAccount", 9, 3, 0) = "+" & dms.data("SlAccount", 9, 3, 1)
            Else
                dms.data("SlAccount", 9, 3, 1) = dms.data("SlAccount", 9, 3, 2) & "." & dms.data("SlAccount", 9, 3, 1)
            End If
        End If
        dms.Delete("SlAccount", 9, 3, 2)
        dms.CreateRecordOnly("tmp")
        dms.data("SlAccount", 25, 0, 0) = clsDmsData.[Date]()
        dms.data("SlAccount", 26, 0, 0) = dmsuser.StaffNo
        dms.data("tmp", 1, 0, 0) = m_AccountNo
        dms.data("tmp", 2, 0, 0) = dms.record("SlAccount").StringVal
        dms.CallProg("WIN.SL.WRITE.ACCOUNT", dms.record("tmp"))
        ' Restores the split form captured before the write, without the date and staff fields,
        ' and matches the backup so nothing stays pending.
        dms.record("SlAccount").StringVal = savedAccount
        dms.record("SlAccountBak").StringVal = savedAccount
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = m_AccountNo
        dms.data("tmp", 2, 0, 0) = dmsuser.StaffNo
        ' After every write, the account and staff numbers are also passed to the customer
        ' creation program.
        dms.CallProg("WIN.SL.CREATE.CUSTOMER", dms.record("tmp"))
        dms.NoEvents = False
    End Sub

End Class
