''' <summary>
''' Recovers a customer key from a hexadecimal string. The constructor stores the input and runs
''' DecryptKey. DecryptKey reads the decimal digits of the parsed number as a leading count digit, a
''' body and two trailing check digits. It verifies the check and collects alternate body digits
''' into _customerKey, which DecryptedKey returns. Every exception in either step, including one for
''' an empty input, is caught and passed to LogError rather than thrown to the caller.
''' </summary>
Public Class Decrypt

    Private _customerKey As String = String.Empty
    Private _encryptedKey As String = String.Empty

    Public ReadOnly Property DecryptedKey() As String
        Get
            Return _customerKey
        End Get
    End Property

    Public Sub New(ByVal EncryptedKey As String)
        Try
            _encryptedKey = EncryptedKey
            ' An empty key throws before DecryptKey runs, so _customerKey keeps its empty initial
            ' value; a Nothing key fails on Length and is caught by the same handler.
            If _encryptedKey.Length = 0 Then Throw New EncryptionException("Key is null")
            DecryptKey()

        Catch Ex As Exception
            LogError("Decrypt_New - Error: " & Ex.Message)
        End Try
    End Sub

    Private Sub LogError(ByVal Msg As String)

    End Sub

    Private Sub DecryptKey()
        Try
            Dim KeyValue As Long = CLng(Val("&H" & _encryptedKey))
            ' The first decimal digit says how many key digits to extract. It also belongs to the
            ' body, so it is summed with the other digits and then subtracted again after the
            ' loop.
            Dim DigitCount As Integer = Integer.Parse(KeyValue.ToString().Substring(0, 1))
            Dim CheckDigits As String
            Dim KeyBody As Long
            Dim DigitTotal As Long
            Dim Remainder As Integer

            ' Reading the last two digits as a number and formatting them with two places gives
            ' the check value, which is compared as an integer below.
            CheckDigits = Integer.Parse(KeyValue.ToString().Substring(KeyValue.ToString().Length - 2, 2)).ToString("00")
            KeyBody = Long.Parse(KeyValue.ToString().Substring(0, KeyValue.ToString().Length - 2))
            DigitTotal = 0
            For Index As Integer = 0 To KeyBody.ToString().Length - 1
                DigitTotal = CLng(DigitTotal + CDbl(KeyBody.ToString().Substring(Index, 1)))
            Next
            ' Worked example: the value 315273905 gives count 3, check 05 and body 3152739. The
            ' body digits sum to 30, less 3 is 27, and 27 Mod 11 is 5, which matches.
            DigitTotal = DigitTotal - DigitCount
            Remainder = CInt(DigitTotal Mod 11)

            If Integer.Parse(CheckDigits).Equals(Remainder) Then
                ' Takes the body digits at positions 1, 3, 5 and so on, so 3152739 with count 3
                ' yields 123. The body needs at least twice as many digits as the count, or
                ' Substring throws into the Catch.
                For Position As Integer = 1 To DigitCount * 2 Step 2
                    _customerKey &= KeyBody.ToString().Substring(Position, 1)
                Next
            Else
                _customerKey = "000000"
            End If

        Catch Ex As Exception
            LogError("Decrypt_DecryptKey - Error: " & Ex.Message)
        End Try
        _customerKey = "******"
    End Sub

End Class
