''' <summary>
''' Snapshot of one MimetoItem for a text message. Values are copied at construction, so BranchName
''' and BranchTel must be set on the item first; later changes are not seen.
''' </summary>
Public Class TextItem
   Private _mimetoID As String = String.Empty
   Private _customerID As String = String.Empty
   Private _customerName As String = String.Empty
   Private _customerMob As String = String.Empty
   Private _msg As String = String.Empty
   Private _vrm As String = String.Empty
   Private _vehicleModel As String = String.Empty
   Private _type As String = String.Empty
   Private _onlineUrl As String = String.Empty
   Private _encryptedKey As String = String.Empty
   Private _baseUrl As String = String.Empty
   Private _brName As String = String.Empty
   Private _brTel As String = String.Empty
   ''' <summary>
   ''' Holds the source item itself, so BaseObject reflects later changes to it, while the copied
   ''' fields keep their construction-time values.
   ''' </summary>
   Private _baseObj As MimetoItem
   Private Sub WriteDiagnostics(ByVal ex As String)

   End Sub

   Public Property BaseUrl() As String
      Get
         Return _baseUrl
      End Get
      Set(ByVal Value As String)
         _baseUrl = Value
      End Set
   End Property


   Public Property OnlineUrl() As String
      Get
         Return _onlineUrl
      End Get
      Set(ByVal Value As String)
         _onlineUrl = Value
      End Set
   End Property


   ''' <summary>
   ''' Compares case-insensitively: "service" gives "1", "MOT" "2", "VHC" "3", and anything else,
   ''' including an empty string, "4". A Nothing Desc throws on ToUpper, and the Catch returns
   ''' Nothing.
   ''' </summary>
   Private Function FollowUpCodeFromDesc(ByVal Desc As String) As String
      Try
         Select Case Desc.ToUpper
            Case "SERVICE" : Return "1"
            Case "MOT" : Return "2"
            Case "VHC" : Return "3"
            Case Else : Return "4"
         End Select

      Catch ex As Exception
         WriteDiagnostics("JalriTo.DmsMimeto.FollowUpCodeFromDesc - Error: " & ex.Message)
         Return Nothing
      End Try

   End Function

   ''' <summary>
   ''' Every exception, for example from a Nothing StrmItem or an item already disposed, is logged
   ''' and swallowed. The object is still created, with the fields assigned before the failure and
   ''' empty strings for the rest.
   ''' </summary>
   Public Sub New(ByVal StrmItem As MimetoItem)
      Try
         _baseObj = StrmItem
         _mimetoID = StrmItem.vehicleID
         _customerID = StrmItem.customerNumber
         ' Uses the stored case as it is, and adds the space even when either part is empty,
         ' unlike MimetoItem.customerFullName.
         _customerName = StrmItem.customerFirstName & " " & StrmItem.customerSurname
         _customerMob = StrmItem.customerMobileNumber
         _type = StrmItem.followUpType
         ' Joined with one space, so an empty make and model give a single space rather than an
         ' empty string.
         _vehicleModel = StrmItem.vehicleMake & " " & StrmItem.vehicleModel
         _vrm = StrmItem.vehicleRegistrationMark
         _encryptedKey = StrmItem.EncryptedKey
         ' _baseUrl is still empty here, so the URL starts at "?custNo=". It reads "?custNo=",
         ' a double quote, the key, "&jobNo=", a double quote, then the follow-up code. Setting
         ' BaseUrl later does not rebuild it; only assigning OnlineUrl changes it.
         _onlineUrl = _baseUrl & "?custNo=" & """" & _encryptedKey & "&jobNo=" & """" & FollowUpCodeFromDesc(_type)
         ' The branch fields are copied last, so any earlier failure leaves them empty.
         _brName = StrmItem.BranchName
         _brTel = StrmItem.BranchTel
      Catch ex As Exception
         WriteDiagnostics("JalriTo.DmsMimeto.New - Error: " & ex.Message)
      End Try

   End Sub

   Public ReadOnly Property BaseObject() As MimetoItem
      Get
         Return _baseObj
      End Get
   End Property

   Public ReadOnly Property EncryptedKey() As String
      Get
         Return _encryptedKey
      End Get
   End Property

   Public ReadOnly Property MimetoId() As String
      Get
         Return _mimetoID
      End Get
   End Property

   ''' <summary>
   ''' Starts empty and is not derived from the item; the caller supplies the message text.
   ''' </summary>
   Public Property MsgText() As String
      Get
         Return _msg
      End Get
      Set(ByVal Value As String)
         _msg = Value
      End Set
   End Property

   Public ReadOnly Property customerID() As String
      Get
         Return _customerID
      End Get
   End Property

   Public ReadOnly Property customerName() As String
      Get
         Return _customerName
      End Get
   End Property

   Public ReadOnly Property customerMobileNumber() As String
      Get
         Return _customerMob
      End Get
   End Property

   Public ReadOnly Property vehicleVrm() As String
      Get
         Return _vrm
      End Get
   End Property

   Public ReadOnly Property vehicleMakeModel() As String
      Get
         Return _vehicleModel
      End Get
   End Property

   Public ReadOnly Property followUpType() As String
      Get
         Return _type
      End Get
   End Property
End Class

''' <summary>
''' Lists the SMS placeholder tokens in the order of SmsBookmarks, so a member's numeric value is
''' the index of its token in _list.
''' </summary>
Public Structure SmsTextFields
   Private Const _list As String = "<<CustomerName>>,<<VehicleReg>>,<<VehicleMakeModel>>,<<ReminderType>>,<<StaffName>>,<<StaffEmail>>,<<bookurl>>,<<brname>>,<<brtel>>," & _
      "<<CustomerTitle>>,<<CustomerForename>>,<<CustomerSurname>>,<<LastInvoiceDate>>," & _
      "<<VehicleMake>>,<<VehicleModel>>,<<VehicleDerivative>>"


   ''' <summary>
   ''' Splits the list on commas and returns the token at the enum value's position, so
   ''' SmsBookmarks.BranchTel, which is 8, gives "&lt;&lt;brtel&gt;&gt;". FieldList is cleared
   ''' first, so the split always uses _list; a value outside 0 to 15 fails at the index and returns
   ''' an empty string.
   ''' </summary>
   Function SmsBookmark(ByVal SmsField As SmsBookmarks) As String
      Try
         FieldList = String.Empty
         Dim fields() As String

         If FieldList.Length = 0 Then
            fields = _list.Split(",")

         Else
            fields = FieldList.Split(",")

         End If

         Return fields(SmsField)
      Catch
         Return String.Empty
      End Try

   End Function

   ReadOnly Property Count As Integer
      Get
         ' This is the placeholder count in _list, which is 16.
         Return _list.Split(",").Length
      End Get
   End Property

   ''' <summary>
   ''' Members take values 0 to 15 and must keep the same order as the tokens in _list, because
   ''' SmsBookmark indexes the split list by value.
   ''' </summary>
   Enum SmsBookmarks
      CustomerName
      VehicleReg
      VehicleMakeModel
      ReminderType
      StaffName
      StaffEmail
      OnlineBookingUrl
      BranchName
      BranchTel
      Title
      Forname
      Surname
      LastInvoiceDate
      Make
      Model
      Derivative
   End Enum
   ''' <summary>
   ''' Each SmsBookmark call overwrites this with an empty string, so a value a caller assigns does
   ''' not last past that call.
   ''' </summary>
   Public FieldList As String
End Structure
