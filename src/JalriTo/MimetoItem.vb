' Wraps one delimited record and exposes its attributes as typed properties. The constructor
' stores the raw text as the record named "data" in a clsDmsData instance and derives an encrypted
' key from the customer attribute. The record getters and setters then address value 1 of an
' attribute whose position comes from DataField. Dates pass through the private
' DateFromServerString, and a few getters catch failures and return an empty string, zero or
' Nothing instead of throwing. Dispose and EnsureDisposed release the store and set it to Nothing,
' after which any getter that reads it outside a Try throws.
Imports DorleVo


Public Class MimetoItem
   Implements IDisposable
   ''' <summary>
   ''' Created in the constructor and set to Nothing by Dispose or EnsureDisposed; every record
   ''' property reads through it.
   ''' </summary>
   Private _dmsCls As clsDmsData
   Private _streams As MimetoCodes
   Private _history As MimetoHistory
   Private _century As Integer = 2000

   ''' <summary>
   ''' Handed to the MimetoUtils that DateFromServerString builds on every date read.
   ''' </summary>
   Private _br As String
   Private Const _CLSID As String = "JalriTo.StreamItem"
   Private _jobCode As String = String.Empty
   ''' <summary>
   ''' Set once in the constructor and returned unchanged by both CustomerKeyEncrypted and
   ''' EncryptedKey, so editing the record later does not change it.
   ''' </summary>
   Private _encryptedKey As String = String.Empty
   Private _printed As Boolean = False
   Private _guid As String = String.Empty
   ''' <summary>
   ''' TextItem copies these two public fields when it is constructed, so they must be set on the
   ''' item before a TextItem is made from it.
   ''' </summary>
   Public BranchName As String
   Public BranchTel As String
   ''' <summary>
   ''' Guards Dispose(Boolean) so that a second call does nothing; EnsureDisposed neither checks nor
   ''' sets it.
   ''' </summary>
   Private _disposed As Boolean = False
   Private Sub WriteDiagnostics(ByVal ex As String)

   End Sub

   ''' <summary>
   ''' Has no Implements clause, so code that holds the item as IDisposable, including a Using
   ''' block, reaches Dispose1 rather than this method.
   ''' </summary>
   Public Sub Dispose()
      Dispose(True)
      GC.SuppressFinalize(Me)
   End Sub

   ' IDisposable
   Protected Overridable Sub Dispose(ByVal disposing As Boolean)
      ' With disposing False only the flag is set; the store is released only on the True path,
      ' which the public Dispose takes.
      If Not _disposed Then
         If disposing Then
            If Not IsNothing(_dmsCls) Then
               _dmsCls.Dispose()
               _dmsCls = Nothing
            End If
         End If
         _disposed = True
      End If
   End Sub

   ''' <summary>
   ''' Releases the store like Dispose, but without touching _disposed and with any exception from
   ''' the store's Dispose swallowed; a second call finds Nothing and does nothing.
   ''' </summary>
   Public Sub EnsureDisposed()
      Try
         If Not IsNothing(_dmsCls) Then
            _dmsCls.Dispose()
            _dmsCls = Nothing
         End If
      Catch
      End Try
   End Sub

   Public Property Guid As String
      Get
         Return _guid
      End Get
      Set(ByVal Value As String)
         _guid = Value
      End Set
   End Property

   Public Property Printed As Boolean
      Get
         Return _printed
      End Get
      Set(ByVal Value As Boolean)
         _printed = Value
      End Set
   End Property

   ''' <summary>
   ''' Each value is the attribute position read from the record, starting at 1. Inserting or
   ''' reordering members shifts every later position. The customerID and mileageDate getters
   ''' below read their positions through this enum.
   ''' </summary>
   Enum DataField
      ''' <summary>
      ''' Later members count up by one from here, so customerID is 11, jobcode 32, mileageDate 45
      ''' and nextPmi 47.
      ''' </summary>
      vehicleID = 1
      jobType
      dateCreated
      streamCodes
      leadTimes
      currentStep
      lastActionDate
      historicalNotes
      historicalDates
      historicalUsers
      customerID
      customerTitle
      customerForename
      customerSurname
      customerEmail
      customerAddress1
      customerAddress2
      customerAddress3
      customerAddress4
      customerPostCode
      customerHomeTelephoneNumber
      customerWorkTelephoneNumber
      customerMobileNumber
      vehicleRegistrationMark
      vehicleRegistrationDate
      vehicleMake
      vehicleModel
      vehicleIdentificationNumber
      customerLastInvoiceDate
      vehicleMileage
      vehicleMakeModelCode
      jobcode
      lastDate
      nextMOT
      nextService
      chassis
      engineNo
      colour
      deriv
      engineSize
      engineType
      transmission
      body
      vehicleYear
      mileageDate
      nextVHC
      nextPmi
   End Enum

   ''' <summary>
   ''' RawData is loaded whole into the "data" record before the key is derived, because the Encrypt
   ''' call reads the customer attribute from that record.
   ''' </summary>
   Public Sub New(ByVal RawData As String, ByVal BranchNumber As String)
      _dmsCls = New clsDmsData
      _dmsCls.CreateRecordOnly("data")
      _dmsCls.Record("data").StringVal = RawData
      ' Reads value 1 of attribute 11 (DataField.customerID), the same read that customerNumber
      ' returns.
      Dim k As New Encrypt(_dmsCls.data("data", 1, DataField.customerID))
      _encryptedKey = k.EncryptedKey
   End Sub

   Public ReadOnly Property CustomerKeyEncrypted As String
      Get
         Return _encryptedKey
      End Get
   End Property

   ''' <summary>
   ''' Declared As Object and returned without ToString, unlike most getters, so callers get the
   ''' store's value as it is.
   ''' </summary>
   Public ReadOnly Property jobCode() As Object
      Get
         Return _dmsCls.data("data", 1, DataField.jobcode)
      End Get
   End Property

   ''' <summary>
   ''' Default member, so item(DataField.colour) and item.field(DataField.colour) are the same.
   ''' Unlike the named getters, it wraps the read and ToString in a Try and returns an empty string
   ''' on any failure, including after Dispose.
   ''' </summary>
   Default Public ReadOnly Property field(ByVal Attribute As DataField) As String
      Get
         Dim Return_Val As String = String.Empty
         Try
            Return_Val = _dmsCls.data("data", 1, Attribute).ToString
         Catch
         End Try
         Return Return_Val
      End Get
   End Property

   ''' <summary>
   ''' Appends VM and the encrypted key to the record text, then splits on VM, so the key is always
   ''' the last element. Example: text "A" VM "B" gives three elements, "A", "B" and the key; text
   ''' without VM gives two.
   ''' </summary>
   Public Function ToArray() As String()

      Dim mimeto As String = _dmsCls.Record("data").StringVal & _
         clsDmsData.VM & _
         EncryptedKey

      Return mimeto.Split(clsDmsData.VM)


   End Function

   Public ReadOnly Property vehicleID() As String
      Get
         Return _dmsCls.data("data", 1, DataField.vehicleID)
      End Get
   End Property

   Public ReadOnly Property followUpType() As String
      Get
         Return _dmsCls.data("data", 1, DataField.jobType)
      End Get
   End Property

   Public ReadOnly Property created() As Date
      Get
         Return DateFromServerString(_dmsCls.data("data", 1, DataField.dateCreated))
      End Get
   End Property

   Public ReadOnly Property streams() As MimetoCodes
      Get
         Return _streams
      End Get
   End Property

   Public ReadOnly Property history() As MimetoHistory
      Get
         Return _history
      End Get
   End Property

   ''' <summary>
   ''' Integer.Parse throws on empty or non-numeric text and the Catch turns that into 0, so a
   ''' result of 0 cannot be told apart from a stored step 0.
   ''' </summary>
   Public ReadOnly Property currentActionNumber() As Integer
      Get
         Dim Return_Val As Integer = 0
         Try
            Return_Val = Integer.Parse(_dmsCls.data("data", 1, DataField.currentStep))
         Catch
         End Try
         Return Return_Val
      End Get
   End Property

   Public ReadOnly Property lastActionDate() As Date
      Get
         Return DateFromServerString(_dmsCls.data("data", 1, DataField.lastActionDate))
      End Get
   End Property

   ''' <summary>
   ''' Reads with 1 and DataField.customerID, like the other getters, so renumbering the enum
   ''' moves this read with it.
   ''' </summary>
   Public ReadOnly Property customerNumber() As String
      Get
         Return _dmsCls.data("data", 1, DataField.customerID)
      End Get
   End Property

   Public ReadOnly Property customerTitle() As String
      Get
         Return _dmsCls.data("data", 1, DataField.customerTitle)
      End Get
   End Property

   Public Property customerFirstName() As String
      Get
         Return _dmsCls.data("data", 1, DataField.customerForename)
      End Get
      Set(ByVal Value As String)
         _dmsCls.data("data", 1, DataField.customerForename) = Value
      End Set
   End Property

   Public Property customerSurname() As String
      Get
         Return _dmsCls.data("data", 1, DataField.customerSurname)
      End Get
      Set(ByVal Value As String)
         _dmsCls.data("data", 1, DataField.customerSurname) = Value
      End Set
   End Property

   Public Property customerEmailAddress() As String
      Get
         Return _dmsCls.data("data", 1, DataField.customerEmail)
      End Get
      Set(ByVal Value As String)
         _dmsCls.data("data", 1, DataField.customerEmail) = Value
      End Set
   End Property

   ''' <summary>
   ''' Each part is lowercased and only its first letter raised, so "MR", "JOHN", "SMITH" gives "Mr
   ''' John Smith" and "mcdonald" gives "Mcdonald". Parts are joined by single spaces; with no
   ''' title, "jane" and "DOE" give "Jane Doe". An exception returns Nothing, not an empty string.
   ''' </summary>
   Public ReadOnly Property customerFullName() As String
      Get
         Try

            ' ToLower on a Nothing value throws here and lands in the Catch below.
            Dim Title As String = _dmsCls.data("data", 1, DataField.customerTitle).ToLower(),
               Forename As String = _dmsCls.data("data", 1, DataField.customerForename).ToLower(),
               Surname As String = _dmsCls.data("data", 1, DataField.customerSurname).ToLower(),
               fullName As String = String.Empty

            Dim part1 As String = String.Empty

            ' Substring(1) on a one-letter part gives an empty string, so "j" becomes "J" without
            ' error.
            If Title.Length > 0 Then
               Title = Title.Substring(0, 1).ToUpper & Title.Substring(1)
            End If

            If Forename.Length > 0 Then
               Forename = Forename.Substring(0, 1).ToUpper & Forename.Substring(1)
            End If

            If Surname.Length > 0 Then
               Surname = Surname.Substring(0, 1).ToUpper & Surname.Substring(1)
            End If

            ' Only the title is tested after Trim, so a title made of spaces is dropped, while a
            ' forename made of spaces is still appended.
            If Title.Trim.Length > 0 Then
               fullName = Title
            End If

            If Forename.Length > 0 Then
               If fullName.Trim.Length > 0 Then
                  fullName &= " "
               End If
               fullName &= Forename
            End If

            ' The surname gets a space before it unless the text is empty or already ends with one.
            ' A record with only a surname therefore comes back without a leading space.
            If Surname.Length > 0 Then
               If fullName.Length > 0 AndAlso Not fullName.EndsWith(" ") Then
                  fullName &= " "
               End If
               fullName &= Surname
            End If

            Return fullName
         Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.customerFullName - Error: " & ex.Message)
            Return Nothing
         End Try
      End Get

   End Property


   ''' <summary>
   ''' Any delimiter other than AM, VM or SVM is replaced with SVM, so passing a comma or a line
   ''' break still yields SVM-separated lines.
   ''' </summary>
   Public ReadOnly Property customerFullAddress(ByVal LineDelim As String) As String
      Get
         Try
            Dim address1 As String = _dmsCls.data("data", 1, DataField.customerAddress1).ToString,
               address2 As String = _dmsCls.data("data", 1, DataField.customerAddress2).ToString,
               address3 As String = _dmsCls.data("data", 1, DataField.customerAddress3).ToString,
               address4 As String = _dmsCls.data("data", 1, DataField.customerAddress4).ToString,
               fullAddress As String

            Select Case LineDelim
               Case clsDmsData.AM, clsDmsData.VM, clsDmsData.SVM
               Case Else : LineDelim = clsDmsData.SVM
            End Select

            fullAddress = address1
            If fullAddress.Length > 0 Then
               fullAddress &= LineDelim
            End If
            fullAddress &= address2

            If address3.Length > 0 Then
               If fullAddress.Length > 0 AndAlso Not fullAddress.EndsWith(LineDelim) Then
                  fullAddress &= LineDelim
               End If
               fullAddress &= address3
            End If

            If address4.Length > 0 Then
               If fullAddress.Length > 0 AndAlso Not fullAddress.EndsWith(LineDelim) Then
                  fullAddress &= LineDelim
               End If
               fullAddress &= address4
            End If

            Return fullAddress
         Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.customerFullAddress - Error: " & ex.Message)
            Return Nothing
         End Try
      End Get

   End Property

   ''' <summary>
   ''' Line numbers 1 to 4 map to the four address attributes; any other number reads as an empty
   ''' string, and a write to it is ignored.
   ''' </summary>
   Public Property customerAddressLine(ByVal LineNumber As Integer) As String
      Get
         Select Case LineNumber
            Case 1 : Return _dmsCls.data("data", 1, DataField.customerAddress1).ToString
            Case 2 : Return _dmsCls.data("data", 1, DataField.customerAddress2).ToString
            Case 3 : Return _dmsCls.data("data", 1, DataField.customerAddress3).ToString
            Case 4 : Return _dmsCls.data("data", 1, DataField.customerAddress4).ToString
            Case Else : Return String.Empty
         End Select
      End Get
      Set(ByVal Value As String)
         Select Case LineNumber
            Case 1 : _dmsCls.data("data", 1, DataField.customerAddress1) = Value
            Case 2 : _dmsCls.data("data", 1, DataField.customerAddress2) = Value
            Case 3 : _dmsCls.data("data", 1, DataField.customerAddress3) = Value
            Case 4 : _dmsCls.data("data", 1, DataField.customerAddress4) = Value
         End Select
      End Set

   End Property

   Public Property customerPostCode() As String
      Get
         Return _dmsCls.data("data", 1, DataField.customerPostCode).ToString
      End Get
      Set(ByVal Value As String)
         _dmsCls.data("data", 1, DataField.customerPostCode) = Value
      End Set
   End Property

   Public Property customerHomeTelephoneNumber() As String
      Get
         Return _dmsCls.data("data", 1, DataField.customerHomeTelephoneNumber).ToString
      End Get
      Set(ByVal Value As String)
         _dmsCls.data("data", 1, DataField.customerHomeTelephoneNumber) = Value
      End Set
   End Property

   Public Property customerWorkTelephoneNumber() As String
      Get
         Return _dmsCls.data("data", 1, DataField.customerWorkTelephoneNumber).ToString
      End Get
      Set(ByVal Value As String)
         _dmsCls.data("data", 1, DataField.customerWorkTelephoneNumber) = Value
      End Set
   End Property

   Public Property customerMobileNumber() As String
      Get
         Return _dmsCls.data("data", 1, DataField.customerMobileNumber).ToString
      End Get
      Set(ByVal Value As String)
         _dmsCls.data("data", 1, DataField.customerMobileNumber) = Value
      End Set
   End Property

   Public ReadOnly Property EncryptedKey As String
      Get
         Return _encryptedKey
      End Get
   End Property

   Public ReadOnly Property vehicleRegistrationMark() As String
      Get
         Return _dmsCls.data("data", 1, DataField.vehicleRegistrationMark).ToString
      End Get
   End Property

   Public ReadOnly Property vehicleRegistrationDate() As Date
      Get
         Return DateFromServerString(_dmsCls.data("data", 1, DataField.vehicleRegistrationDate))
      End Get
   End Property

   Public ReadOnly Property vehicleMake() As String
      Get
         Return _dmsCls.data("data", 1, DataField.vehicleMake).ToString
      End Get
   End Property

   Public ReadOnly Property vehicleModel() As String
      Get
         Return _dmsCls.data("data", 1, DataField.vehicleModel).ToString
      End Get
   End Property

   Public ReadOnly Property vehicleIdentificationNumber() As String
      Get
         Return _dmsCls.data("data", 1, DataField.vehicleIdentificationNumber).ToString
      End Get
   End Property

   Public ReadOnly Property lastInvoiceDate() As Date
      Get
         Return DateFromServerString(_dmsCls.data("data", 1, DataField.customerLastInvoiceDate))
      End Get
   End Property

   Public ReadOnly Property vehicleModelCode() As String
      Get
         Return _dmsCls.data("data", 1, DataField.vehicleMakeModelCode).ToString
      End Get
   End Property


   ''' <summary>
   ''' The Integer length serves as the condition, so any non-empty text passes. IsNumeric accepts
   ''' some text that Long.Parse rejects, such as "12.5", which then reaches the Catch; every
   ''' failure path returns 0.
   ''' </summary>
   Public ReadOnly Property vehicleMileage() As Long
      Get
         Try
            If _dmsCls.data("data", 1, DataField.vehicleMileage).Length Then
               If IsNumeric(_dmsCls.data("data", 1, DataField.vehicleMileage)) Then
                  Return Long.Parse(_dmsCls.data("data", 1, DataField.vehicleMileage))

               Else
                  Return 0
               End If

            Else
               Return 0
            End If

         Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.vehicleMileage - Error: " & ex.Message)
            Return 0
         End Try

      End Get
   End Property


   Public ReadOnly Property LastDate() As Date
      Get
         Return DateFromServerString(_dmsCls.data("data", 1, DataField.lastDate))
      End Get
   End Property

   Public ReadOnly Property NextMotDate() As Date
      Get
         Return DateFromServerString(_dmsCls.data("data", 1, DataField.nextMOT))
      End Get
   End Property

   Public ReadOnly Property NextServiceDate() As Date
      Get
         Return DateFromServerString(_dmsCls.data("data", 1, DataField.nextService))
      End Get
   End Property

   Public ReadOnly Property NextVHCDate() As Date
      Get
         Return DateFromServerString(_dmsCls.data("data", 1, DataField.nextVHC))
      End Get
   End Property

   Public ReadOnly Property NextPmiDate() As Date
      Get
         Return DateFromServerString(_dmsCls.data("data", 1, DataField.nextPmi))
      End Get
   End Property

   ''' <summary>
   ''' From here on, the getters return the store's value without ToString, as customerTitle and the
   ''' name getters above do.
   ''' </summary>
   Public ReadOnly Property EngineNumber() As String
      Get
         Return _dmsCls.data("data", 1, DataField.engineNo)
      End Get
   End Property

   Public ReadOnly Property VehicleChassis() As String
      Get
         Return _dmsCls.data("data", 1, DataField.chassis)
      End Get
   End Property

   Public ReadOnly Property VehicleColour() As String
      Get
         Return _dmsCls.data("data", 1, DataField.colour)
      End Get
   End Property

   Public ReadOnly Property VehicleDerivative() As String
      Get
         Return _dmsCls.data("data", 1, DataField.deriv)
      End Get
   End Property

   Public ReadOnly Property EngineSize() As String
      Get
         Return _dmsCls.data("data", 1, DataField.engineSize)
      End Get
   End Property

   Public ReadOnly Property EngineType() As String
      Get
         Return _dmsCls.data("data", 1, DataField.engineType)
      End Get
   End Property

   Public ReadOnly Property Transmission() As String
      Get
         Return _dmsCls.data("data", 1, DataField.transmission)
      End Get
   End Property

   Public ReadOnly Property VehicleBody() As String
      Get
         Return _dmsCls.data("data", 1, DataField.body)
      End Get
   End Property

   Public ReadOnly Property VehicleYear() As String
      Get
         Return _dmsCls.data("data", 1, DataField.vehicleYear)
      End Get
   End Property

   ''' <summary>
   ''' Uses 1 and DataField.mileageDate, like the other getters.
   ''' </summary>
   Public ReadOnly Property MileageDate() As Date
      Get
         Return DateFromServerString(_dmsCls.data("data", 1, DataField.mileageDate))
      End Get
   End Property

   ''' <summary>
   ''' Conversion goes through MimetoUtils with _br. Any conversion error returns Nothing, which for
   ''' Date is Date.MinValue. Every date getter therefore yields MinValue instead of throwing,
   ''' and callers must test for it.
   ''' </summary>
   Private Function DateFromServerString(ByVal DateIn As String) As Date
      Try

         ' A new MimetoUtils is made for each conversion, carrying _br; MimetoHistory builds its
         ' own with the fixed "1" instead.
         Dim h As New MimetoUtils(_br)
         Return h.DateFromServerString(DateIn)
      Catch ex As Exception
         WriteDiagnostics("JalriTo.DmsMimeto.DateFromServerString - Error: " & ex.Message)
         Return Nothing
      End Try
   End Function

#Region "IDisposable Support"

   ''' <summary>
   ''' This is the member that IDisposable callers, including a Using block, reach; releasing the
   ''' store is done by the public Dispose or by EnsureDisposed.
   ''' </summary>
   Public Sub Dispose1() Implements IDisposable.Dispose


   End Sub

#End Region

End Class
