''' <summary>
''' Holds the contact code, description and lead time for each step, looked up by 1-based step
''' number.
''' </summary>
Public Class MimetoCodes
   Private _codes() As String
   Private _leads() As Integer
   Private _descs() As String
   Private Sub WriteDiagnostics(ByVal ex As String)

   End Sub

   ''' <summary>
   ''' Codes and Leads must both be non-null and the same non-zero length. Otherwise the thrown
   ''' exception is logged below and passed on to the caller. A non-integer lead or a Nothing
   ''' code also ends in that Catch and is passed on the same way.
   ''' </summary>
   Public Sub New(ByVal Codes() As String, ByVal Leads() As String)
      Try
         Dim stepCode As String = String.Empty
         If Not Codes Is Nothing And Not Leads Is Nothing Then
            If Codes.Length > 0 And Codes.Length = Leads.Length Then
               ' ReDim takes an upper bound, so each array gets Codes.Length slots.
               ReDim _codes(Codes.Length - 1)
               ReDim _leads(Leads.Length - 1)
               ReDim _descs(Codes.Length - 1)
               Try
                  For idx As Integer = 0 To Codes.Length - 1
                     stepCode = Codes(idx)
                     _codes(idx) = stepCode
                     ' Codes match regardless of case. Any letter other than E, L, S, T or A is
                     ' described as "Unknown".
                     Select Case stepCode.ToUpper
                        Case "E" : _descs(idx) = "Email"
                        Case "L" : _descs(idx) = "Letter"
                        Case "S" : _descs(idx) = "Text Messages"
                        Case "T" : _descs(idx) = "Telephone Call"
                        Case "A" : _descs(idx) = "Agency Process"
                        Case Else : _descs(idx) = "Unknown"
                     End Select
                     _leads(idx) = Integer.Parse(Leads(idx))
                  Next

               Catch
                  Throw

               End Try


            Else
               Throw New Exception("Invalid codes/leads assigned to data item")
            End If

         Else
            Throw New Exception("Invalid codes/leads assigned to data item")
         End If

      Catch ex As Exception
         WriteDiagnostics("JalriTo.DmsMimeto.New - Error: " & ex.Message)
         Throw
      End Try
   End Sub

   ''' <summary>
   ''' Example: 3 codes give 3-slot arrays, so this returns 3. If the arrays are Nothing, this
   ''' returns 0.
   ''' </summary>
   Public ReadOnly Property numberOfSteps() As Integer
      Get
         Try
            Return _codes.Length

         Catch
            Return 0

         End Try
      End Get
   End Property

   Default Public ReadOnly Property code(ByVal StepNumber As Integer) As String
      Get
         ' Step numbers are 1-based. Step 0 passes the check, fails at index -1 and gives an
         ' empty string. If the arrays are Nothing the length
         ' check throws, because it sits outside the Try.
         If StepNumber <= _codes.Length And StepNumber >= 0 Then
            Try
               Return _codes(StepNumber - 1).ToString
            Catch
               Return String.Empty
            End Try
         Else
            Return String.Empty
         End If
      End Get
   End Property

   Public ReadOnly Property description(ByVal StepNumber As Integer) As String
      Get
         If StepNumber <= _descs.Length And StepNumber >= 0 Then
            Try
               Return _descs(StepNumber - 1).ToString
            Catch
               Return String.Empty
            End Try
         Else
            Return String.Empty
         End If
      End Get
   End Property

   Public ReadOnly Property leadTimeDays(ByVal StepNumber As Integer) As Integer
      Get
         ' An unset or out-of-range step gives 0 days.
         If StepNumber <= _leads.Length And StepNumber >= 0 Then
            Try
               Return _leads(StepNumber - 1)
            Catch
               Return 0
            End Try
         Else
            Return 0
         End If
      End Get
   End Property

End Class



''' <summary>
''' Parallel notes, dates and users for each action, looked up by 1-based action number.
''' </summary>
Public Class MimetoHistory
   Private _notes() As String
   Private _dates() As Date
   Private _users() As String

   Private Sub WriteDiagnostics(ByVal ex As String)

   End Sub
   Public Sub New(ByVal Notes() As String, ByVal Dates() As String, ByVal Users() As String)
      Try
         ' Notes and Dates must match in non-zero length, but Users is only checked for
         ' Nothing. A shorter Users array fails mid-loop, and the Catch below passes the error
         ' on to the caller.
         If Not Notes Is Nothing And Not Dates Is Nothing And Not Users Is Nothing Then
            If Notes.Length > 0 And Notes.Length = Dates.Length Then
               ' As in MimetoCodes, these arrays are sized exactly to the input.
               ReDim _notes(Notes.Length - 1)
               ReDim _dates(Dates.Length - 1)
               ReDim _users(Users.Length - 1)
               Try
                  For idx As Integer = 0 To Notes.Length - 1
                     _notes(idx) = Notes(idx)
                     _dates(idx) = DateFromServerString(Dates(idx))
                     _users(idx) = Users(idx)
                  Next

               Catch
                  Throw

               End Try


            Else
               Throw New Exception("Invalid history assigned to data item")
            End If

         Else
            Throw New Exception("Invalid history assigned to data item")
         End If

      Catch ex As Exception
         WriteDiagnostics("JalriTo.DmsMimeto.New - Error: " & ex.Message)
         Throw
      End Try
   End Sub

   Public ReadOnly Property numberOfActions() As Integer
      Get
         Try
            ' Example: 3 notes give 3. With Nothing arrays this returns 0.
            Return _notes.Length

         Catch
            Return 0

         End Try
      End Get
   End Property

   Default Public ReadOnly Property actionNotes(ByVal ActionNumber As Integer) As String
      Get
         If ActionNumber <= _notes.Length And ActionNumber >= 0 Then
            Try
               Return _notes(ActionNumber - 1).ToString
            Catch
               Return String.Empty
            End Try
         Else
            Return String.Empty
         End If
      End Get
   End Property

   Public ReadOnly Property actionDate(ByVal ActionNumber As Integer) As Date
      Get
         Try
            ' Here the range check sits inside the Try, so Nothing arrays and action 0 both
            ' give Date.MinValue. actionNotes and actionByUser throw on Nothing arrays instead.
            If ActionNumber <= _dates.Length And ActionNumber >= 0 Then
               Return _dates(ActionNumber - 1)

            Else
               Return Nothing

            End If

         Catch
            Return Nothing

         End Try

      End Get
   End Property


   Public ReadOnly Property actionByUser(ByVal ActionNumber As Integer) As String
      Get
         If ActionNumber <= _users.Length And ActionNumber >= 0 Then
            Try
               Return _users(ActionNumber - 1)
            Catch
               Return String.Empty
            End Try
         Else
            Return String.Empty
         End If
      End Get
   End Property

   Private Function DateFromServerString(ByVal DateIn As String) As Date
      Try

         ' Always passes "1" to MimetoUtils, whatever item the dates belong to. A failed
         ' conversion stores Date.MinValue.
         Dim h As New MimetoUtils("1")
         Return h.DateFromServerString(DateIn)
      Catch ex As Exception
         WriteDiagnostics("JalriTo.DmsMimeto.DateFromServerString - Error: " & ex.Message)
         Return Nothing
      End Try
   End Function
End Class
