' Loads a branch's list of BlackListItem entries by calling WIN.MIMETO.BLACKLIST through a
' clsDmsData object with a GET request, then splits the reply into lines and each line into seven
' fields. Callers read, add, replace or delete entries in memory, matched by customer number.
' Nothing reaches the host until CommitDatabase sends every entry back in a SET request. The dms
' object and its "pars" and "res" records are shared by the constructor and CommitDatabase.
' Entries are numbered from 1, and each one turns back into its raw line through its own ToString.
Option Explicit On
Imports DorleVo

''' <summary>
''' Per-branch do-not-contact list, read from WIN.MIMETO.BLACKLIST when constructed and written back by
''' CommitDatabase.
''' </summary>
Public Class BlackList
    ''' <summary>
    ''' Keeps the lines of the GET reply as split, including any blank lines that were skipped when
    ''' the list was built.
    ''' </summary>
    Dim _raw() As String = {}
    ''' <summary>
    ''' Kept for the object's lifetime, so CommitDatabase reuses the records the constructor
    ''' created.
    ''' </summary>
    Private dms As New DorleVo.clsDmsData                   'DMS Data Object
    ''' <summary>
    ''' Holds BlackListItem objects at 1-based positions; the order here is the order CommitDatabase
    ''' writes them back.
    ''' </summary>
    Dim _items As New Collection()
    Dim _brNum As String = String.Empty
    ''' <summary>
    ''' Column names in the same order as the seven fields BlackListItem reads, so FieldHeading(n)
    ''' names field n.
    ''' </summary>
    Const _HEADINGS As String = "Customer Number,Email Address,Mobile Number,Blacklist Email Address,Blacklist Mobile Number,Override Master Record,Date Last Updated"

#Region "Diagnostics"   '****************************************************************************************************
    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub
#End Region
#Region "Constructor"    '***************************************************************************************************************
    Public Sub New(ByVal BranchNumber As String)
        ' Any error during the load is caught, so a failed call leaves an empty or partial list
        ' instead of throwing to the caller.
        Try
            _brNum = BranchNumber
            dms.CreateRecordOnly("pars")
            dms.CreateRecordOnly("res")
            ' Position 1 of pars carries the branch number and position 2 the GET action; the
            ' program's reply is stored in res.
            dms.set_data("pars", 1, 0, 0, _brNum)
            dms.set_data("pars", 2, 0, 0, "GET")
            dms.set_record("res", dms.CallProg("WIN.MIMETO.BLACKLIST", dms.get_record("pars")))
            ' The reply is split on clsDmsData.AM and each non-blank line becomes one entry, so a
            ' reply of five lines with one blank gives four entries.
            _raw = dms.get_record("res").StringVal.Split(CChar(clsDmsData.AM))
            For Each line As String In _raw
                If line <> "" Then
                    _items.Add(New BlackListItem(line))
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.New - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Methods"   '*******************************************************************************************************
    Sub CommitDatabase()                                             'Writes data back onto BLACKLIST. file

        ' Both records are reset or created first, so a second commit carries no fields from an
        ' earlier call, and the method still works if the constructor failed before creating them.
        Try
            If dms.RecordExists("pars") = False Then
                dms.CreateRecordOnly("pars")
            Else
                dms.resetrecord("pars")
            End If
            If dms.RecordExists("res") = False Then
                dms.CreateRecordOnly("res")
            Else
                dms.resetrecord("res")
            End If
            ' The branch goes at position 1 and SET at position 2, then entry idx at position
            ' idx+2; three entries fill positions 3, 4 and 5, and an empty list sends only the
            ' branch and SET.
            dms.set_data("pars", 1, 0, 0, _brNum)
            dms.set_data("pars", 2, 0, 0, "SET")
            For idx As Integer = 1 To _items.Count
                dms.set_data("pars", idx + 2, 0, 0, CType(_items(idx), BlackListItem).ToString)
            Next
            ' The reply placed in res is not examined here, and any exception goes to
            ' WriteDiagnostics rather than to the caller.
            dms.set_record("res", dms.CallProg("WIN.MIMETO.BLACKLIST", dms.get_record("pars")))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.CommitDatabase - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Properties" '*******************************************************************************************************
    Public ReadOnly Property itemCount() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    Default Public ReadOnly Property item(ByVal IndexNo As Integer) As BlackListItem
        Get
            ' Valid positions run from 1 to itemCount; 0, a negative number or a larger number
            ' gives Nothing instead of an error.
            If IndexNo <= _items.Count And IndexNo > 0 Then
                Return CType(_items(IndexNo), BlackListItem)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Default Public ReadOnly Property item(ByVal CustomerNumber As String) As BlackListItem
        Get
            Try
                Dim resItem As BlackListItem = Nothing
                ' Scans every entry rather than stopping at the first match, so if the loaded data
                ' holds a customer number twice, the later entry is returned; no match gives
                ' Nothing.
                For idx = 1 To _items.Count
                    Dim Itm As BlackListItem = CType(_items(idx), BlackListItem)
                    If Itm.customerNumber = CustomerNumber Then
                        resItem = Itm
                    End If
                Next
                Return resItem
            Catch ex As Exception
                WriteDiagnostics("JalriTo.DmsMimeto.item - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    Public Sub AddItem(ByVal Item As BlackListItem)

        Try
            ' Add-or-replace: every entry with the same customer number is removed, walking
            ' backward so that removals don't shift positions still to be checked, and the new
            ' item then goes on the end. With A, B, C and a new B, the list becomes A, C, B.
            For idx As Integer = _items.Count To 1 Step -1
                If CType(_items(idx), BlackListItem).customerNumber = Item.customerNumber Then
                    _items.Remove(idx)
                End If
            Next
            _items.Add(Item)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.AddItem - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub SetItem(ByVal Item As BlackListItem)
        Try
            ' Only replaces. When no entry has the item's customer number, nothing is added,
            ' unlike AddItem, and a replaced entry is appended at the end rather than kept at its
            ' old position.
            For idx As Integer = 1 To _items.Count                      'Remove any instance with a matching customer number
                If CType(_items(idx), BlackListItem).customerNumber = Item.customerNumber Then
                    _items.Remove(idx)
                    _items.Add(Item)
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.SetItem - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub DeleteItem(ByVal Item As BlackListItem)

        Try
            ' Matches on customer number alone, so every entry with that number is removed, not
            ' just the given instance; the backward walk removes all duplicates in one pass.
            For idx As Integer = _items.Count To 1 Step -1
                If CType(_items(idx), BlackListItem).customerNumber = Item.customerNumber Then
                    _items.Remove(idx)
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.DeleteItem - Error: " & ex.Message)
        End Try

    End Sub
    Public Sub DeleteItem(ByVal CustomerNumber As String)

        Try
            ' Same backward walk, keyed directly by the customer number string.
            For idx As Integer = _items.Count To 1 Step -1
                If CType(_items(idx), BlackListItem).customerNumber = CustomerNumber Then
                    _items.Remove(idx)
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.DeleteItem - Error: " & ex.Message)
        End Try

    End Sub
    Public Sub DeleteItem(ByVal IndexNo As Integer)

        Try
            ' Positions outside 1 to itemCount are ignored; after a removal, the later entries
            ' move down by one.
            If IndexNo <= _items.Count And IndexNo > 0 Then
                _items.Remove(IndexNo)
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.DeleteItem - Error: " & ex.Message)
        End Try

    End Sub

    Public Function FieldHeading(ByVal FieldNumber As Integer) As String

        Try
            Dim heads() As String = _HEADINGS.Split(CChar(","))
            ' Maps 1 to 7 onto the headings: 1 gives "Customer Number" and 7 gives "Date Last
            ' Updated", while 0 or 8 gives String.Empty.
            If FieldNumber <= heads.Length And FieldNumber > 0 Then
                Return heads(FieldNumber - 1)
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.FieldHeading - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

#End Region

End Class

#Region "BlackListItem"        '******************************************************************************************
''' <summary>
''' One line of the list: a customer number, an email, a mobile, three flags and a date, parsed from
''' fields separated by clsDmsData.VM and written back the same way by ToString. The customer number
''' is read-only, which makes it the key BlackList matches on.
''' </summary>
Public Class BlackListItem
    Dim _customerNumber As String = String.Empty
    Dim _emailAddress As String = String.Empty
    Dim _mobileNumber As String = String.Empty
    Dim _excludeEmail As Boolean = False
    Dim _excludeMobile As Boolean = False
    Dim _masterRecordOverride As Boolean = False
    ''' <summary>
    ''' Fields of the line being parsed, read only through fieldValue during construction.
    ''' </summary>
    Dim _raw() As String = {}
    Dim _dateLastUpdated As Date

    #Region "Diagnostics"   '****************************************************************************************************
    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub
    #End Region

    ''' <summary>
    ''' A line with fewer than seven fields still builds: missing fields come back as Nothing, so
    ''' text fields get no value, flags stay False and the date becomes the current time. For
    ''' example, "123" VM "a@b" VM "" VM "Yes" VM "No" VM "1" sets email exclusion and override
    ''' True, mobile exclusion False, and the date to now.
    ''' </summary>
    Public Sub New(ByVal RawData As String)
        Try

            _raw = RawData.Split(CChar(clsDmsData.VM))
            _customerNumber = CStr(fieldValue(1))
            _emailAddress = CStr(fieldValue(2))
            _mobileNumber = CStr(fieldValue(3))
            ' A flag is set only when its field is exactly "1" or "Yes", the form ToString writes.
            ' Any other text or a missing field leaves it False.
            _excludeEmail = (fieldValue(4) = "1" OrElse fieldValue(4) = "Yes")
            _excludeMobile = (fieldValue(5) = "1" OrElse fieldValue(5) = "Yes")
            _masterRecordOverride = (fieldValue(6) = "1" OrElse fieldValue(6) = "Yes")
            If CStr(fieldValue(7)) <> "" Then
                Try
                    ' A date that CDate cannot parse under the current culture also falls back to
                    ' the current time.
                    _dateLastUpdated = CDate(fieldValue(7))
                Catch ex As Exception
                    _dateLastUpdated = Date.Now
                End Try
            Else
                _dateLastUpdated = Date.Now()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.New - Error: " & ex.Message)
        End Try
    End Sub

    Public Overloads Function ToString() As String
        Try
            Dim VM As String = clsDmsData.VM
            ' The flags are written as "Yes"/"No" and the date as a short date string, forms the
            ' constructor reads back, so an item survives a load and commit unchanged apart from
            ' any time of day on its date.
            Return CStr(customerNumber & VM & _
                   emailAddress & VM & _
                   mobileNumber & VM & _
                   IIf(excludeThisEmail, "Yes", "No") & VM & _
                   IIf(exludeThisMobile, "Yes", "No") & VM & _
                   IIf(masterFileOverride, "Yes", "No") & VM & _
                   lastUpdatedDate.ToShortDateString())
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.ToString - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    Private Function fieldValue(ByVal pos As Integer) As Object
        Try
            ' Maps 1-based field numbers onto _raw; a number past the end is caught and returns
            ' Nothing.
            Return _raw(pos - 1)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.fieldValue - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

#Region "Properties" '*******************************************************************************************************

    Public ReadOnly Property customerNumber() As String
        Get
            Return _customerNumber
        End Get
    End Property

    Public Property emailAddress() As String
        Get
            Return _emailAddress
        End Get
        Set(ByVal Value As String)
            _emailAddress = Value
        End Set
    End Property

    Public Property mobileNumber() As String
        Get
            Return _mobileNumber
        End Get
        Set(ByVal Value As String)
            _mobileNumber = Value
        End Set
    End Property

    Public Property excludeThisEmail() As Boolean
        Get
            Return _excludeEmail
        End Get
        Set(ByVal Value As Boolean)
            _excludeEmail = Value
        End Set
    End Property

    Public Property exludeThisMobile() As Boolean
        Get
            Return _excludeMobile
        End Get
        Set(ByVal Value As Boolean)
            _excludeMobile = Value
        End Set
    End Property

    Public Property masterFileOverride() As Boolean
        Get
            Return _masterRecordOverride
        End Get
        Set(ByVal Value As Boolean)
            _masterRecordOverride = Value
        End Set
    End Property

    Public Property lastUpdatedDate() As Date
        Get
            Return _dateLastUpdated
        End Get
        Set(ByVal value As Date)
            _dateLastUpdated = value
        End Set
    End Property
#End Region

End Class
#End Region
