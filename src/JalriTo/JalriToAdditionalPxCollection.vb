''' <summary>
''' Holds a list of extra part-exchange vehicles parsed from one delimited string, and keeps four
''' running money totals in step with that list. The constructor splits the raw text on the VM
''' separator and builds one vehicle per non-empty part. Every add, update and remove call ends by
''' calling GetTotals, which zeroes the totals and re-sums them from every stored vehicle, so the
''' totals never carry stale amounts. enquiryMultiPxString joins the records back into the same
''' separated form. Positions are 1-based, as the VB Collection requires.
''' </summary>
Public Class JalriToAdditionalPxCollection
    Private _pxColl As New Collection
    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub

    Public Sub New(ByVal RawData As String)
        _totSiv = 0
        _totCustPrice = 0
        _totSettlement = 0
        _totRefurb = 0
        ' Empty parts are skipped, so "A" VM VM "B" yields two vehicles, not three.
        Dim arrStrings() As String = RawData.Split(DorleVo.clsDmsData.VM)
        ResetTotals()
        For Each newStr As String In arrStrings
            If newStr.Length > 0 Then
                Dim newVehicle As New JalriToEnqAdditionalPX(newStr)
                '====================================================
                'Load the class with the data from the string
                '====================================================
                _pxColl.Add(newVehicle)
            End If
        Next
        ' Totals are summed only once every vehicle has been added.
        GetTotals()
    End Sub
    ReadOnly Property enquiryMultiPxString As String
        Get
            Dim retStr As String = String.Empty
            ' Records with an empty string are left out, so the items "A", "" and "B" give "A" VM
            ' "B" with no empty slot; an item that throws is skipped.
            For X As Integer = 1 To _pxColl.Count
                Try
                    Dim CheckPx As JalriToEnqAdditionalPX = _pxColl(X)
                    If CheckPx.pxRecordString.Length > 0 Then
                        If retStr.Length > 0 Then
                            retStr &= DorleVo.clsDmsData.VM
                        End If
                        retStr &= CheckPx.pxRecordString
                    End If
                Catch
                End Try
            Next
            Return retStr
        End Get
    End Property
    Public Sub UpdateVehicle(ByVal PxVehicle As JalriToEnqAdditionalPX)
        Try
            Dim foundVehicle As Integer = 0
            ' A blank registration matches nothing, and the totals are still recalculated.
            If PxVehicle.vehicleRegNo.Length > 0 Then
                Try
                    For X As Integer = 1 To _pxColl.Count
                        ' This comparison is case-sensitive, unlike the case-insensitive lookups
                        ' in RemoveVehicle(String) and PxVehicle(String); only the first match is
                        ' updated.
                        If DirectCast(_pxColl(X), Global.JalriTo.JalriToEnqAdditionalPX).vehicleRegNo.Equals(PxVehicle.vehicleRegNo) Then
                            foundVehicle = X
                            Exit For
                        End If
                    Next
                Catch
                End Try
                If foundVehicle > 0 Then
                    ' The stored object is kept and overwritten with the incoming record string,
                    ' so callers holding a reference to it see the change.
                    _pxColl.Item(foundVehicle).SetRecordValue(PxVehicle.pxRecordString)
                End If
            End If
            GetTotals()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JalriToAdditionalPxCollection.UpdateVehicle - Error: " & ex.Message)
        End Try
    End Sub
    Public Sub AddVehicle(ByVal PxVehicle As JalriToEnqAdditionalPX)
        Try
            _pxColl.Add(PxVehicle)
            GetTotals()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JalriToAdditionalPxCollection.AddVehicle - Error: " & ex.Message)
        End Try
    End Sub
    Public Sub RemoveVehicle(ByVal IndexNumber As Integer)
        Try
            ' An out-of-range index is ignored. A valid removal moves every later vehicle down one
            ' position.
            If IndexNumber > 0 AndAlso IndexNumber <= _pxColl.Count Then
                _pxColl.Remove(IndexNumber)
            End If
            GetTotals()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JalriToAdditionalPxCollection.RemoveVehicle - Error: " & ex.Message)
        End Try
    End Sub
    Public Sub RemoveVehicle(ByVal RegNumber As String)
        Try
            Dim existingPx As Integer = 0
            For X As Integer = 1 To _pxColl.Count
                ' Registrations are compared in upper case, so "ab12" removes "AB12". Only the
                ' first match is removed.
                If DirectCast(_pxColl(X), Global.JalriTo.JalriToEnqAdditionalPX).vehicleRegNo.ToUpper.Equals(RegNumber.ToUpper) Then
                    existingPx = X
                    Exit For
                End If
            Next
            If existingPx > 0 Then
                _pxColl.Remove(existingPx)
            End If
            GetTotals()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JalriToAdditionalPxCollection.RemoveVehicle - Error: " & ex.Message)
        End Try
    End Sub
    Public Function PxVehicle(ByVal IndexNumber As Integer) As JalriToEnqAdditionalPX
        Try
            Dim retPx As JalriToEnqAdditionalPX = Nothing
            ' Anything outside 1 to Count, including 0, returns Nothing rather than throwing.
            If IndexNumber > 0 And IndexNumber <= _pxColl.Count Then
                retPx = _pxColl.Item(IndexNumber)
            End If
            Return retPx
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JalriToAdditionalPxCollection.PxVehicle - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
    Public Function PxVehicle(ByVal RegNumber As String) As JalriToEnqAdditionalPX
        Try
            ' A blank registration returns Nothing at once instead of matching a vehicle whose
            ' registration is also blank.
            If RegNumber.Length = 0 Then Return Nothing
            Dim checkPx As JalriToEnqAdditionalPX = Nothing
            Dim foundPx As JalriToEnqAdditionalPX = Nothing
            For X As Integer = 1 To _pxColl.Count
                Try
                    checkPx = _pxColl.Item(X)
                    ' The match ignores case and returns the first match; if none is found,
                    ' Nothing is returned.
                    If checkPx.vehicleRegNo.ToUpper.Equals(RegNumber.ToUpper) Then
                        foundPx = checkPx
                        Exit For
                    End If
                Catch
                End Try
            Next
            Return foundPx
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JalriToAdditionalPxCollection.PxVehicle - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
    ReadOnly Property vehicleCount As Integer
        Get
            Return _pxColl.Count
        End Get
    End Property
    ''' <summary>
    ''' Each total is a whole-number Long returned as text, built by GetTotals.
    ''' </summary>
    ReadOnly Property totalSiv As String
        Get
            Return _totSiv.ToString
        End Get
    End Property
    ReadOnly Property totalRefurb As String
        Get
            Return _totRefurb.ToString
        End Get
    End Property
    ReadOnly Property totalSettlementValue As String
        Get
            Return _totSettlement.ToString
        End Get
    End Property
    ReadOnly Property totalCustPrice As String
        Get
            Return _totCustPrice.ToString
        End Get
    End Property
    Private _totSiv As Long = 0
    Private _totCustPrice As Long = 0
    Private _totSettlement As Long = 0
    Private _totRefurb As Long = 0
    Private Sub ResetTotals()
        Try
            _totCustPrice = 0
            _totRefurb = 0
            _totSettlement = 0
            _totSiv = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JalriToAdditionalPxCollection.ResetTotals - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Converts a field to a whole number, and anything that won't parse counts as 0. For example,
    ''' "1500" gives 1500, "-200" gives -200, and "" or "12.50" give 0, because Int64.Parse accepts
    ''' no decimal point.
    ''' </summary>
    Private Function GetNumericValue(ByVal StringValue As String) As Long
        Try
            Dim retValue As Long = 0

            Try
                If StringValue.Length > 0 Then retValue = Int64.Parse(StringValue)
            Catch
            End Try
            Return retValue
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JalriToAdditionalPxCollection.GetNumericValue - Error: " & ex.Message)
            Return 0
        End Try
    End Function
    Private Sub GetTotals()
        Try
            ' Totals are rebuilt from zero rather than adjusted, so removals and updates need no
            ' separate subtraction.
            ResetTotals()
            For X As Integer = 1 To _pxColl.Count
                Dim checkPx As JalriToEnqAdditionalPX = _pxColl(X)
                ' If a vehicle throws partway through, the loop stops and the totals keep only the
                ' sums added before it.
                _totCustPrice += GetNumericValue(checkPx.customerPrice)
                _totRefurb += GetNumericValue(checkPx.reconCost)
                _totSettlement += GetNumericValue(checkPx.settlementValue)
                ' The trade price field feeds the SIV total.
                _totSiv += GetNumericValue(checkPx.tradePrice)
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JalriToAdditionalPxCollection.GetTotals - Error: " & ex.Message)
        End Try
    End Sub
End Class
