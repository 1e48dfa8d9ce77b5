Imports System
Imports System.ComponentModel

''' <summary>
''' DMS Encryption methodology
''' </summary>
''' <remarks></remarks>
Public Class Encrypt
    Dim _customerKey As String = String.Empty
    Dim _encryptedKey As String = String.Empty

    Public ReadOnly Property EncryptedKey As String
        Get
            Try
                Return _encryptedKey
            Catch ex As Exception
                clsDmsData.LogError("Encrypt_EncryptedKey - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    Public Sub New(CustomerID As String)
        Try

            _customerKey = CustomerID

            If _customerKey.Length = 0 Then
                Throw New EncryptionException("Key is null")
            End If

            If _customerKey.Length > 6 Then
                Throw New EncryptionException("Customer key to long!")
            End If

            EncryptKey()
        Catch ex As Exception
            clsDmsData.LogError("Encrypt_New - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub EncryptKey()
        Try
            Dim CustIdIndex As Integer = 0 ' keep counting used numbers from real key
            Dim RealIdIndex As Integer = 0 ' keep counting used numbers from modified real key
            Dim NewIDString As String = String.Empty
            Dim NewRealString As String = String.Empty

            'Count the days from Jan 1 1967
            Dim TodayDate As Date = Date.Now
            Dim BaseDate As Date = New Date(1967, 1, 1)
            Dim Datediff As TimeSpan = TodayDate.Subtract(BaseDate.AddDays(-1))
            Dim DayCount As Long = Datediff.Days

            ' get length of user key
            Dim StringLength As Integer = _customerKey.Length

            ' get the length and then chop it down to 3 to get the front number i.e. 2 digits in 2059
            Dim NewLength As Integer = DayCount.ToString.Length

            'Pad out the day count to lead with a 2
            For X As Integer = 12 To 0 Step -1
                Try
                    NewRealString += DayCount.ToString.Substring(X - 1, 1)
                Catch
                    NewRealString += X.ToString
                End Try
            Next

            ' add in user key alaternatively put in 2 day count numbers
            For X As Integer = 1 To 12 ' interpolate user key and day count
                If X Mod 2 = 0 Then
                    RealIdIndex += 1
                    NewIDString += NewRealString.Substring(RealIdIndex - 1, 1)
                Else
                    CustIdIndex += 1
                    Try
                        NewIDString += _customerKey.Substring(CustIdIndex - 1, 1)
                    Catch
                        NewIDString += X.ToString
                    End Try
                End If
            Next
            Dim NewIdString2 As String = StringLength & NewIDString

            ' get sum of all numbers
            Dim K As Long = 0
            For J As Integer = 1 To NewIdString2.Length - 1
                K += Integer.Parse(NewIdString2.Substring(J, 1))
            Next

            ' modulus 11
            Dim L As Integer = CInt(K Mod 11)
            Dim ModulusAsString As String = L.ToString("00") ' One or two zeros

            ' add the modulus result to keyString
            Dim CustString As String = NewIdString2 & ModulusAsString

            ' convert to long 
            Dim LongCustKey As Long = Long.Parse(CustString)

            ' convert to hex and return as string
            _encryptedKey = LongCustKey.ToString("x")

        Catch ex As Exception
            clsDmsData.LogError("Encrypt_EncryptKey - Error: " & ex.Message)
            _encryptedKey = "******"
        End Try
    End Sub
End Class

Public Class EncryptionException
    Inherits Exception
    Public Sub New(ErrorMessage As String)
        MyBase.New(ErrorMessage)
    End Sub
End Class
