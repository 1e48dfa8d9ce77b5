Public Class DynamicArray
	Implements IDisposable

#Region "Private Consts"
	''' <summary>
	''' Separates attributes in StringVal and in strings passed to Replace, Insert and the StringVal
	''' setter.
	''' </summary>
	Private Const _AM As String = ChrW(254)
	''' <summary>
	''' Separates values within one attribute; each value is one element of the attribute's array.
	''' </summary>
	Private Const _VM As String = ChrW(253)
	''' <summary>
	''' Subvalues are never split into arrays; they stay inside each value string, joined by this
	''' marker.
	''' </summary>
	Private Const _SVM As String = ChrW(252)
	Private Const _TM As String = ChrW(251)
#End Region

#Region "Private Members"
	''' <summary>
	''' One entry per attribute, in position order. Each array holds that attribute's values. Public
	''' positions are 1-based, so position n is index n - 1.
	''' </summary>
	Private _atts As New List(Of String())

	' To detect redundant calls to IDisposable
	Private disposedValue As Boolean

	''' <summary>
	''' Nothing in this class sets this; it changes only when a caller assigns it.
	''' </summary>
	Private _HasChanges As Boolean = False

	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		If Not Me.disposedValue Then
			If disposing Then
			End If
		End If
		Me.disposedValue = True
	End Sub

	' This code added by Visual Basic to correctly implement the disposable pattern.
	Public Sub Dispose() Implements IDisposable.Dispose
		' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
		Dispose(True)
		GC.SuppressFinalize(Me)
	End Sub

#End Region

#Region "Constructors"
	Public Sub New()
	End Sub

	''' <summary>
	''' Unlike Clear, this leaves no list behind. Clear and the StringVal getter check for that;
	''' other members return empty results or throw.
	''' </summary>
	Public Sub Destroy()
		_atts.Clear()
		_atts = Nothing
	End Sub
#End Region

#Region "Delimiters"
	Public Property HasChanges As Boolean
		Get
			Return _HasChanges
		End Get
		Set(value As Boolean)
			_HasChanges = value
		End Set
	End Property
	Public ReadOnly Property AM As String
		Get
			Return _AM
		End Get
	End Property

	Public ReadOnly Property VM As String
		Get
			Return _VM
		End Get
	End Property

	Public ReadOnly Property SVM As String
		Get
			Return _SVM
		End Get
	End Property

#End Region

#Region "Count"
	''' <summary>
	''' Removes Array data
	''' </summary>
	Public Sub Clear()
		If Not IsNothing(_atts) Then
			_atts.Clear()
		End If
	End Sub


	''' <summary>
	''' The Catch returns 0 after Destroy has removed the list.
	''' </summary>
	Public ReadOnly Property DCount As Integer
		Get
			Dim retval As Integer = 0
			Try
				retval = _atts.Count
			Catch
			End Try

			Return retval
		End Get
	End Property

	''' <summary>
	''' Calculates the number of values in a given attribute
	''' </summary>
	''' <param name="AttNo"></param>
	''' <returns></returns>
	Public ReadOnly Property DCount(AttNo As Integer) As Integer
		Get
			If IsNothing(_atts) Then
				Return 0
			End If

			If AttNo > _atts.Count Then
				Return 0
			Else
				AttNo -= 1
			End If

			'	Values and Subvalues are use the same delimiters
			Dim attVals As Integer = 0
			Try
				attVals = _atts?(AttNo).Length

				' An attribute holding a single empty string counts as having no values, so
				' padding placeholders report 0.
				If attVals = 1 AndAlso _atts(AttNo)(0) = "" Then
					attVals = 0
				End If
			Catch
			End Try

			Return attVals
		End Get
	End Property

	''' <summary>
	''' Calculates the number of subvalues in a given value
	''' </summary>
	''' <param name="AttNo"></param>
	''' <returns></returns>
	Public ReadOnly Property DCount(AttNo As Integer, ValNo As Integer) As Object
		Get
			If _atts.Count < AttNo Then Return 0

			AttNo -= 1

			If _atts(AttNo).Length < ValNo Then Return 0

			Dim attVals As Integer = 0
			ValNo -= 1
			Try
				' For example, "a" SVM "b" gives 2, and an empty value gives 0 below.
				attVals = _atts(AttNo)(ValNo).Split(SVM).Length

				If attVals = 1 AndAlso _atts(AttNo)(ValNo).Split(SVM)(0) = "" Then
					attVals = 0
				End If
			Catch
			End Try

			Return attVals
		End Get
	End Property
#End Region

#Region "Delete and Extract"
	''' <summary>
	''' Removes the attribute and all it's values and subvalues
	''' </summary>
	''' <param name="AttNo"></param>
	Public Sub Delete(AttNo As Integer)
		Delete(AttNo, 0, 0)
	End Sub

	''' <summary>
	''' Removes the value and all it's subvalues
	''' </summary>
	''' <param name="AttNo"></param>
	''' <param name="ValNo"></param>
	Public Sub Delete(AttNo As Integer, ValNo As Integer)
		Delete(AttNo, ValNo, 0)
	End Sub

	''' <summary>
	''' Removes the subvalue
	''' </summary>
	''' <param name="AttNo"></param>
	''' <param name="ValNo"></param>
	''' <param name="SubNo"></param>
	Public Sub Delete(AttNo As Integer, ValNo As Integer, SubNo As Integer)

		' All Number refer to array index, not position ordinal
		AttNo -= 1
		ValNo -= 1
		SubNo -= 1

		' Position 0 at every level names nothing, so nothing is removed.
		If AttNo = -1 And ValNo = -1 And SubNo = -1 Then Exit Sub

		Try
			'	Handle Deleting Attribute Number and all of it's sub data
			If ValNo = -1 And SubNo = -1 Then
				' Later attributes move down one position. Out-of-range positions raise errors
				' that the Catch below ignores.
				_atts.RemoveAt(AttNo)
				Exit Sub
			ElseIf AttNo > -1 And ValNo > -1 And SubNo > -1 Then
				'	Handle deleting of subvalue data
				Dim vals As String() = _atts(AttNo)(ValNo).Split(CChar(SVM))
				If SubNo >= vals.Length Then Exit Sub

				' One element shorter than vals. For example, deleting subvalue 2 from "a" SVM "b"
				' SVM "c" leaves "a" SVM "c".
				Dim newVals(vals.Length - 2) As String
				Dim cnt As Integer = 0
				For i As Integer = 0 To vals.Length - 1
					If i <> SubNo Then
						newVals(cnt) = vals(i)
						cnt += 1
					End If
				Next
				_atts(AttNo)(ValNo) = String.Join(CChar(SVM), newVals)

			Else
				' ValNo > 0 with SubNo 0 removes the whole value. Removing the only value leaves
				' an empty array.
				Dim vals As String() = _atts(AttNo)
				If ValNo >= vals.Length Then Exit Sub

				Dim newVals(vals.Length - 2) As String
				Dim cnt As Integer = 0
				For i As Integer = 0 To vals.Length - 1
					If i <> ValNo Then
						newVals(cnt) = vals(i)
						cnt += 1
					End If
				Next
				_atts(AttNo) = newVals
			End If
		Catch
		End Try

	End Sub

	''' <summary>
	''' Returns the value of the attribute
	''' </summary>
	''' <param name="AttNo"></param>
	''' <returns></returns>
	Public ReadOnly Property Extract(AttNo As Integer) As String
		Get
			Dim retVal As String = String.Empty

			Return Extract(AttNo, 0, 0)
		End Get
	End Property

	''' <summary>
	''' Returns the VALUE of the ATTRIBUTE, and the SUBVALue value
	''' </summary>
	''' <param name="AttNo"></param>
	''' <param name="ValNo"></param>
	''' <returns></returns>
	Public ReadOnly Property Extract(AttNo As Integer, ValNo As Integer) As String
		Get
			Dim retVal As String = String.Empty

			Return Extract(AttNo, ValNo, 0)

		End Get
	End Property

	''' <summary>
	''' Returns the VALUE of the ATTRIBUTE, and the SUBVALue value
	''' </summary>
	''' <param name="AttNo"></param>
	''' <param name="ValNo"></param>
	''' <returns></returns>
	Public ReadOnly Property Extract(AttNo As Integer, ValNo As Integer, SubNo As Integer) As String
		Get

			Dim retVal As String = String.Empty

			'	All Number refer to array index, not position ordinal
			AttNo -= 1
			ValNo -= 1
			SubNo -= 1

			' A 0 for ValNo or SubNo means the whole level above, so Extract(n) returns attribute
			' n with its values joined by VM.
			If AttNo > -1 Then
				If SubNo <= -1 And ValNo <= -1 Then
					'	find Attribute
					Try
						If _atts.Count <= AttNo Then Return ""

						retVal = String.Join(CChar(VM), _atts(AttNo))
					Catch
					End Try

				ElseIf ValNo > -1 And SubNo <= -1 Then
					'	find Value

					Try
						If _atts.Count <= AttNo Then Return ""
						If _atts(AttNo).Count <= ValNo Then Return ""

						retVal = _atts(AttNo)(ValNo)
					Catch
					End Try
				Else
					'	Find SubValue
					Try
						If _atts.Count <= AttNo Then Return ""
						If _atts(AttNo).Count <= ValNo Then Return ""

						Dim vals As String() = _atts(AttNo)(ValNo).Split(CChar(SVM))
						If vals.Length > SubNo Then
							retVal = vals(SubNo)
						Else
							retVal = String.Empty
						End If
					Catch
					End Try
				End If

			End If

			' Arrays grown with ReDim hold Nothing in the new slots; callers always get an empty
			' string instead.
			If IsNothing(retVal) Then retVal = String.Empty

			Return retVal
		End Get
	End Property

#End Region

#Region "Locate"
	''' <summary>
	''' Returns the 1-based position of the first exact match, or -1 when there is no match or the
	''' positions are out of range.
	''' </summary>
	Public Function Locate(SearchVal As String, AttNo As Integer, ValNo As Integer) As Integer
		'	Instead of using the Array Index base
		AttNo -= 1
		ValNo -= 1

		Dim retVal As Integer = -1
		Try

			If AttNo = -1 And ValNo = -1 Then
				'	Find attribute
				For i As Integer = 0 To _atts.Count - 1
					' With both positions 0, only the first value of each attribute is compared.
					If _atts(i).Length > 0 AndAlso _atts(i)(0) = SearchVal Then
						retVal = i + 1
						Exit For
					End If
				Next
			ElseIf AttNo > -1 And ValNo > -1 Then
				'	Find subvalue
				Dim vals As String() = _atts(AttNo)(ValNo).Split(SVM)
				For i As Integer = 0 To vals.Count - 1
					If SearchVal = vals(i) Then
						retVal = i + 1
						Exit For
					End If
				Next
			Else
				'	Find Value
				Dim vals As String() = _atts(AttNo)
				For i As Integer = 0 To vals.Count - 1
					If SearchVal = vals(i) Then
						retVal = i + 1
						Exit For
					End If
				Next
			End If

		Catch
		End Try
		Return retVal
	End Function

	Public Function Locate(SearchVal As String, AttNo As Integer) As Integer

		Return Locate(SearchVal, AttNo, 0)

	End Function

	Public Function Locate(SearchVal As String) As Integer
		Return Locate(SearchVal, 0, 0)
	End Function

#End Region

#Region "Replace"
	''' <summary>
	''' Replaces the attribute with the value
	''' </summary>
	''' <param name="AttNo"></param>
	''' <param name="Value"></param>
	Public Sub Replace(AttNo As Integer, Value As String)

		' -1 means one past the last attribute, so the value is appended.
		If AttNo = -1 Then AttNo = GetLastAttNo()

		' Each AM-separated piece fills the next attribute, starting at AttNo. VM-separated parts
		' become that attribute's values.
		If Value.Contains(AM) OrElse Value.Contains(VM) Then
			Dim attvals As String() = Value.Split(CChar(AM))

			'	Loop through each Value (and sub value
			Dim attNum As Integer = AttNo
			Dim valNum As Integer = 0
			For Each attVal As String In attvals
				If attVal.Contains(VM) Then
					Replace(attNum, "")
					valNum = 1
					For Each val As String In attVal.Split(CChar(VM))
						Replace(attNum, valNum, val)
						valNum += 1
					Next
				Else
					Replace(attNum, attVal)
				End If
				attNum += 1
			Next

		Else
			AttNo -= 1

			If AttNo <= -1 Then Exit Sub

			' Missing attributes are padded with a single empty value. For example, with 2
			' attributes and AttNo 5, indexes 2 to 4 are added, then index 4 is set.
			If AttNo >= _atts.Count Then
				For i As Integer = _atts.Count To AttNo
					_atts.Add(New String() {""})
				Next
				_atts(AttNo) = New String() {Value}
				Exit Sub
			Else
				' Replaces the whole attribute, so any other values it had are dropped.
				_atts(AttNo) = New String() {Value}
			End If
		End If

	End Sub

	Public Sub Replace(AttNo As Integer, ValNo As Integer, Value As String)
		If AttNo = -1 Then AttNo = GetLastAttNo()
		If ValNo = -1 Then ValNo = GetLastValNo(AttNo)

		' The parts always go to values 1, 2, ... of the attribute, whatever ValNo was passed.
		If Value.Contains(VM) Then
			Dim valNum As Integer = 0
			For Each val As String In Value.Split(CChar(VM))
				valNum += 1
				Replace(AttNo, valNum, val)
			Next

		Else
			AttNo -= 1

			' ValNo 0 or AttNo 0 writes nothing.
			If AttNo > -1 And ValNo > 0 Then
				If AttNo >= _atts.Count Then
					For i As Integer = _atts.Count To AttNo
						_atts.Add(New String() {""})
					Next
					If ValNo > 1 Then
						' The earlier values are left as Nothing; Extract and StringVal treat them
						' as empty.
						ReDim _atts(AttNo)(ValNo - 1)
						_atts(AttNo)(ValNo - 1) = Value
						Exit Sub
					Else
						ReDim _atts(AttNo)(0)
						_atts(AttNo)(0) = Value
					End If
					Exit Sub
				Else
					Dim attVals As String() = _atts(AttNo)

					If ValNo - 1 >= attVals.Count Then
						ReDim Preserve attVals(ValNo - 1)
						attVals(ValNo - 1) = Value
					Else
						attVals(ValNo - 1) = Value
					End If

					_atts(AttNo) = attVals
				End If
			End If
		End If

	End Sub

	''' <summary>
	''' Gives the position one past the last attribute, or 1 when the list is gone. It takes and
	''' returns 1-based positions.
	''' </summary>
	Private Function GetLastAttNo() As Integer
		Dim retVal As Integer = 1

		Try
			retVal = _atts.Count + 1
		Catch ex As Exception
			retVal = 1
		End Try

		Return retVal

	End Function

	Private Function GetLastValNo(AttNo As Integer) As Integer
		Dim retVal As Integer = 1

		Try
			' AttNo is still 1-based here, so it is converted to an index.
			retVal = _atts(AttNo - 1).Count + 1
		Catch ex As Exception
			retVal = 1
		End Try

		Return retVal
	End Function


	Private Function GetLastSubNo(AttNo As Integer, ValNo As Integer) As Integer
		Dim retVal As Integer = 1

		Try
			retVal = _atts(AttNo - 1)(ValNo - 1).Split(SVM).Count + 1
		Catch ex As Exception
			retVal = 1
		End Try

		Return retVal
	End Function

	Public Sub Replace(AttNo As Integer, ValNo As Integer, SubNo As Integer, Value As String)
		If AttNo = -1 Then AttNo = GetLastAttNo()
		If ValNo = -1 Then ValNo = GetLastValNo(AttNo)
		If SubNo = -1 Then SubNo = GetLastSubNo(AttNo, ValNo)

		AttNo -= 1

		Dim retVal As New Text.StringBuilder

		' The stored value is built as leading SVM markers plus Value. For example, SubNo 3 and
		' "x" store SVM SVM "x".
		If AttNo > -1 And ValNo > 0 And SubNo > 0 Then

			' if the attribute number does not yet exist, create it and add data
			If AttNo >= _atts.Count Then
				' This means that all the values and sub values are empty
				For i As Integer = _atts.Count To AttNo
					_atts.Add(New String() {""})
				Next ' to create the attribute if necessary
				If ValNo > 1 Then
					' create new empty array elements for all data prior to desired value
					ReDim _atts(AttNo)(ValNo - 1)
					If SubNo > 1 Then
						' add empty sub value delimiters
						For j As Integer = 1 To SubNo - 1
							retVal.Append(SVM)
						Next
						' add the new value
						retVal.Append(Value)
					Else
						retVal.Append(Value)
					End If
					' update the supplied value
					_atts(AttNo)(ValNo - 1) = retVal.ToString
				Else
					' because this is the value with index of zero, no array adjustment is 
					' required; however we still need to reserve space for the subvalues
					' in case they get defined in a subsequent merge
					ReDim _atts(AttNo)(0)
					If SubNo > 1 Then
						' add empty sub value delimiters
						For j As Integer = 1 To SubNo - 1
							retVal.Append(SVM)
						Next
						' add the new value
						retVal.Append(Value)
					Else
						retVal.Append(Value)
					End If
					_atts(AttNo)(0) = retVal.ToString
				End If
				Exit Sub
			End If

			If _atts.Count = 0 Then _atts.Add(New String() {""})

			Dim myValues() As String = _atts(AttNo)
			If ValNo > myValues.Length Then
				' we need to resize in case we're adding a subvalue into a new position within the array
				ReDim Preserve _atts(AttNo)(ValNo - 1)
				If SubNo > 1 Then
					' create new empty sub-value delimiters
					For j As Integer = 1 To SubNo - 1
						retVal.Append(SVM)
					Next
					' insert the passed parameter value
					retVal.Append(Value)
				Else
					' no empty sub values, just insert the given value
					retVal.Append(Value)

				End If
				' now update the supplied subvalue
				_atts(AttNo)(ValNo - 1) = retVal.ToString
			Else
				retVal.Append(_atts(AttNo)(ValNo - 1))
				' For an existing value, the subvalues are padded to the requested position or
				' replaced in place.
				Dim subVals() As String = retVal.ToString.Split(SVM)
				If SubNo > subVals.Length Then
					'	create new empty sub value delimiters
					For i As Integer = subVals.Length To SubNo - 1
						retVal.Append(SVM)
					Next

					retVal.Append(Value)
				Else
					subVals(SubNo - 1) = Value
					retVal.Clear()
					Dim str As String = String.Join(SVM, subVals)
					retVal.Append(str)


				End If

				_atts(AttNo)(ValNo - 1) = retVal.ToString
			End If
		End If

	End Sub
#End Region

#Region "Insert"
	Public Sub Insert(AttNo As Integer, Value As String)
		If AttNo = -1 Then AttNo = GetLastAttNo()

		AttNo -= 1

		If AttNo >= _atts.Count Then
			For i As Integer = _atts.Count To AttNo - 1
				_atts.Add(New String() {""})
			Next
		End If

		If Value.Contains(AM) Then
			Dim vals As String() = Value.Split(CChar(AM))
			For i As Integer = 0 To vals.Count - 1
				Insert(AttNo + 1, vals(i))
				AttNo += 1
			Next
		ElseIf Value.Contains(VM) Then
			If AttNo > -1 Then _atts.Insert(AttNo, New String() {""})
			Dim cnt As Integer = 1
			For Each val As String In Value.Split(CChar(VM))
				Insert(AttNo + 1, cnt, val)
				cnt += 1
			Next
		ElseIf Value.Contains(SVM) Then
			Dim cnt As Integer = 1
			For Each val As String In Value.Split(CChar(SVM))
				Insert(AttNo + 1, 1, cnt, val)
				cnt += 1
			Next
		Else
			' One past the last index, after any padding, the attribute is appended.
			If _atts.Count = AttNo Then
				_atts.Add(New String() {Value})
			Else
				' Later attributes move down one position.
				_atts.Insert(AttNo, New String() {Value})
			End If

		End If
	End Sub

	Public Sub Insert(AttNo As Integer, ValNo As Integer, Value As String)
		If AttNo = -1 Then AttNo = GetLastAttNo()
		If ValNo = -1 Then ValNo = GetLastValNo(AttNo)

		AttNo -= 1
		ValNo -= 1

		If Value.Contains(VM) Then
			For Each val As String In Value.Split(CChar(VM))
				Insert(AttNo + 1, ValNo + 1, val)
				ValNo += 1
			Next
		ElseIf Value.Contains(SVM) Then
			Dim vals As String() = Value.Split(CChar(SVM))
			Dim cnt As Integer = 1
			For Each val As String In vals
				Insert(AttNo + 1, ValNo + 1, cnt, val)
				cnt += 1
			Next
		Else
			If AttNo > -1 And ValNo > -1 Then
				If AttNo >= _atts.Count Then
					For i As Integer = _atts.Count To AttNo
						_atts.Add(New String() {""})
					Next
				End If

				Dim origVals As String() = _atts(AttNo)

				If ValNo >= origVals.Count Then
					ReDim Preserve origVals(ValNo)
					origVals(ValNo) = Value
					_atts(AttNo) = origVals
					Exit Sub
				End If

				' One element longer than before. For example, inserting "x" at value 2 of
				' {"a","b"} gives {"a","x","b"}.
				Dim newVals(origVals.Count) As String
				' A lone empty placeholder is replaced rather than pushed down.
				If origVals.Count = 1 And origVals(0) = "" Then
					ReDim newVals(0)
				End If

				For j As Integer = 0 To newVals.Count - 1
					If j < ValNo Then
						newVals(j) = origVals(j)
					ElseIf j = ValNo Then
						newVals(ValNo) = Value
					Else
						newVals(j) = origVals(j - 1)
					End If
				Next

				_atts(AttNo) = newVals
			End If
		End If
	End Sub

	Public Sub Insert(AttNo As Integer, ValNo As Integer, SubNo As Integer, Value As String)
		If AttNo = -1 Then AttNo = GetLastAttNo()
		If ValNo = -1 Then ValNo = GetLastValNo(AttNo)
		If SubNo = -1 Then SubNo = GetLastSubNo(AttNo, ValNo)

		AttNo -= 1
		ValNo -= 1
		SubNo -= 1

		If Value.Contains(SVM) Then
			Dim vals As String() = Value.Split(CChar(SVM))
			For Each val As String In vals
				Insert(AttNo + 1, ValNo + 1, SubNo + 1, val)
				SubNo += 1
			Next
		Else
			If AttNo >= _atts.Count Then
				For i As Integer = _atts.Count To AttNo
					_atts.Add(New String() {""})
				Next
			End If

			Dim origVals As String() = _atts(AttNo)

			If ValNo >= origVals.Count Then
				ReDim Preserve _atts(AttNo)(ValNo)
			End If

			If AttNo > -1 And ValNo > -1 And SubNo > -1 Then
				Dim origSVals As String = _atts(AttNo)(ValNo)
				' Slots created by ReDim hold Nothing and are treated as empty here.
				If IsNothing(origSVals) Then origSVals = String.Empty

				Dim origSArray As String() = origSVals.Split(CChar(SVM))

				If SubNo >= origSArray.Count Then
					' Intermediate slots stay Nothing, and String.Join writes them as empty
					' subvalues.
					ReDim Preserve origSArray(SubNo)
					origSArray(SubNo) = Value
					_atts(AttNo)(ValNo) = String.Join(CChar(SVM), origSArray)
					Exit Sub
				End If

				Dim origCnt As Integer = 0
				' A trailing empty subvalue is taken over by the insert. For example, inserting
				' into an empty value gives just Value, with no trailing SVM.
				If origSArray(origSArray.Count - 1) = "" Then
					origCnt = origSArray.Count - 1
				Else
					origCnt = origSArray.Count
				End If

				Dim newSArray(origCnt) As String

				For i As Integer = 0 To newSArray.Count - 1
					If i < SubNo Then
						newSArray(i) = origSArray(i)
					ElseIf i = SubNo Then
						newSArray(SubNo) = Value
					Else
						newSArray(i) = origSArray(i - 1)
					End If
				Next

				_atts(AttNo)(ValNo) = String.Join(CChar(SVM), newSArray)
			End If
		End If
	End Sub

#End Region


	''' <summary>
	''' This rebuilds the full string on each call.
	''' </summary>
	Public ReadOnly Property Length As Integer
		Get
			Return StringVal.Length
		End Get
	End Property

	''' <summary>
	''' Writes AM between attributes and VM between values. Subvalues keep their embedded SVM.
	''' Nothing values add no text.
	''' </summary>
	Public Property StringVal As String
		Get
			Dim attCnt As Integer = 0
			Dim valCnt As Integer = 0
			Dim sb As New Text.StringBuilder

			If Not IsNothing(_atts) Then
				For Each attVals As String() In _atts
					attCnt += 1
					Dim vals As New Text.StringBuilder()
					valCnt = 0
					For Each val As String In attVals
						valCnt += 1
						If valCnt > 1 Then
							vals.Append(VM)
						End If
						vals.Append(val)
					Next
					If attCnt > 1 Then
						sb.Append(AM)
					End If
					sb.Append(vals.ToString)
				Next
			End If

			Return sb.ToString
		End Get
		Set(value As String)
			HandleStringVal(value)
		End Set
	End Property

	''' <summary>
	''' The list is cleared first. An error partway through is ignored, so only the attributes
	''' parsed so far remain.
	''' </summary>
	Private Sub HandleStringVal(Value As String)
		Dim attNum As Integer = 1
		Dim valNum As Integer = 1

		Try
			_atts.Clear()

			If Value.Contains(_AM) Then
				'	Loop through each attribution data
				For Each attVals In Value.Split(CChar(AM))
					If attVals.Contains(VM) Then
						'	Loop through each Value (and sub value
						valNum = 1
						For Each val As String In attVals.Split(CChar(VM))
							Replace(attNum, valNum, val)
							valNum += 1
						Next
					Else
						Replace(attNum, attVals)
					End If
					attNum += 1
				Next
			ElseIf Value.Contains(VM) Then
				For Each val As String In Value.Split(CChar(VM))
					Replace(attNum, valNum, val)
					valNum += 1
				Next
			Else
				' With no markers, the whole string becomes attribute 1. An empty string still
				' gives one attribute holding one empty value.
				Replace(1, Value)
			End If

		Catch
		End Try
	End Sub

	''' <summary>
	''' Callers hand records and server replies to and from strings: the string is the StringVal.
	''' </summary>
	Public Shared Narrowing Operator CType(Value As DynamicArray) As String
		If Value Is Nothing Then Return Nothing
		Return Value.StringVal
	End Operator

	Public Shared Narrowing Operator CType(Value As String) As DynamicArray
		Dim result As New DynamicArray
		If Value IsNot Nothing Then result.StringVal = Value
		Return result
	End Operator
End Class
