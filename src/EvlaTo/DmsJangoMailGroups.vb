' Loads a branch's follow-up email templates through a remote program call and fills their
' placeholders with customer, vehicle, staff and branch values. The constructor makes one call
' whose reply gives parallel lists of follow-up codes, descriptions and group IDs plus mail
' account details, and builds one DmsHtmlTemplate per code in a 1-based Collection. A template's
' html is fetched lazily by DmsHtmlTemplate.DatabaseRead through the shared clsDmsData instance,
' then copied to every item with the same code by SetHtml. InsertItemFields re-reads the html
' before substituting, so it starts from the stored template each time.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DorleVo.Encrypt
Public Class DmsHtmlEmailTemplates

	''' <summary>
	''' Remote program whose reply is read field by field in the constructor: 1 codes, 2
	''' descriptions, 3 group IDs, 4 id number, 5 password, 6 user.
	''' </summary>
	Private Const _INIT_RPC = "WIN.EMAIL.CATS.INIT"
	Private Const _INIT_PARS_REC = "initPars"
	Private Const _RPC_RET_REC = "rpcRes"

	Private _dmsDataClass As clsDmsData
	''' <summary>
	''' Parallel arrays split from reply fields 1 to 3; element i of each belongs to the same
	''' template.
	''' </summary>
	Private _fuTypes() As String
	Private _fuNames() As String
	Private _jmTransID() As String

	Private _jmUser As String = String.Empty
	Private _jmIdNum As String = String.Empty
	Private _jmPword As String = String.Empty

	''' <summary>
	''' Collection of DmsHtmlTemplate indexed from 1; stays Nothing if the constructor fails before
	''' creating it.
	''' </summary>
	Private _templates As Collection
	Private _brNo As String = String.Empty
	Private _coNo As String = "1"

	Public OnlineUrl As String

	''' <summary>
	''' Values from the most recent InsertItemFields call, exposed by the read-only properties
	''' below.
	''' </summary>
	Private _custTit As String = String.Empty
	Private _custFname As String = String.Empty
	Private _custSname As String = String.Empty
	Private _vehMake As String = String.Empty
	Private _vehModel As String = String.Empty
	Private _vehVrm As String = String.Empty
	Private _vehRegDate As String = String.Empty
	Private _staffName As String = String.Empty
	Private _staffEmail As String = String.Empty
	Private _encryptedKey As String = String.Empty

	Public Sub New(ByVal BranchNumber As String, Optional ByVal CoNo As String = "1")
		_dmsDataClass = New clsDmsData()
		Dim _index As Integer = 0
		Dim _fuName As String = String.Empty			' DMS web follow up description
		Dim _transID As String = String.Empty

		Try

			_brNo = BranchNumber
			_coNo = CoNo

			With (_dmsDataClass)
				.CreateRecordOnly(_INIT_PARS_REC)
				.CreateRecordOnly(_RPC_RET_REC)
				.CreateRecordOnly("tmp")
				.CreateRecordOnly("res")

				.data(_INIT_PARS_REC, 1, 0, 0) = BranchNumber
				.record(_RPC_RET_REC) = .CallProg(_INIT_RPC, .record(_INIT_PARS_REC))

				' Each multi-valued reply field is split on the VM delimiter; an empty field
				' yields a one-element array holding an empty string, so one template is still
				' built.
				_fuTypes = .data(_RPC_RET_REC, 1).Split(CChar(VM))
				_fuNames = .data(_RPC_RET_REC, 2).Split(CChar(VM))
				_jmTransID = .data(_RPC_RET_REC, 3).Split(CChar(VM))
				_jmUser = .data(_RPC_RET_REC, 6)
				_jmIdNum = .data(_RPC_RET_REC, 4)		' JM account number
				_jmPword = .data(_RPC_RET_REC, 5)

				_templates = New Collection

				' _index is raised before Add, so the first template gets Ordinal 1, matching its
				' Collection position. If _fuNames or _jmTransID is shorter than _fuTypes, the
				' out-of-range read jumps to the Catch and later templates are not added.
				For Each associatedItem As String In _fuTypes
					_fuName = _fuNames(_index)
					_transID = _jmTransID(_index)
					_index = _index + 1
					_templates.Add(New DmsHtmlTemplate(FollowUpCode:=associatedItem, FollowUpDesc:=_fuName, Ordinal:=_index, _
																						BranchID:=BranchNumber, GroupID:=_transID, jmID:=_jmUser, IdNo:=_jmIdNum))
				Next
			End With
		Catch ex As Exception
			' Errors are only logged; the object is still created with whatever state was set
			' before the failure.
			frmDmsBase.LogError("DmsHtmlEmailTemplates_New - Error: " & ex.Message)
		End Try
	End Sub

	Public ReadOnly Property jangoMailIdNumber As String
		Get
			jangoMailIdNumber = _jmIdNum
		End Get
	End Property

	Public ReadOnly Property jangoMailUsername As String
		Get
			jangoMailUsername = _jmUser
		End Get
	End Property

	Public ReadOnly Property jangoMailPassword As String
		Get
			jangoMailPassword = _jmPword
		End Get
	End Property
	Public ReadOnly Property count As Integer
		Get
			' Returns 0 when the constructor failed before the collection existed.
			count = 0
			If Not IsNothing(_templates) Then
				count = _templates.Count
			End If
		End Get
	End Property

	Public ReadOnly Property CustomerTitle As String
		Get
			CustomerTitle = _custTit
		End Get
	End Property

	Public ReadOnly Property CustomerForename As String
		Get
			CustomerForename = _custFname
		End Get
	End Property

	Public ReadOnly Property CustomerSurname As String
		Get
			CustomerSurname = _custSname
		End Get
	End Property

	Public ReadOnly Property VehicleMake As String
		Get
			VehicleMake = _vehMake
		End Get
	End Property

	Public ReadOnly Property VehicleModel As String
		Get
			VehicleModel = _vehModel
		End Get
	End Property

	Public ReadOnly Property VehicleRegMark As String
		Get
			VehicleRegMark = _vehVrm
		End Get
	End Property

	Public ReadOnly Property StaffName As String
		Get
			StaffName = _staffName
		End Get
	End Property

	Public ReadOnly Property StaffEmail As String
		Get
			StaffEmail = _staffEmail
		End Get
	End Property

	''' <summary>
	''' Looks up the template whose description matches FollowUp, reads the placeholder values from
	''' Item and UserInf by fixed positions, and returns that same collection object with its html
	''' filled in, or Nothing when no description matches.
	''' </summary>
	Public Function InsertItemFields(ByVal FollowUp As String, ByVal Item() As String, ByVal UserInf() As String) As DmsHtmlTemplate
		' Inserts the desired field value into the placeholder within the html template
		Dim tmpDmsDataClass As clsDmsData
		Dim _htmlItem As DmsHtmlTemplate
		Dim _branchDetails() As String
		Dim _sCode As String
		Dim _sName As String
		Dim _fuCode As String
		Dim _encryptedKeytmp As String

		tmpDmsDataClass = New clsDmsData()
		_htmlItem = GetHtmlItemByFollowUpCode(FollowUp)
		' Maps the description to its follow-up code for the jobNo query value; empty if no match.
		_fuCode = GetFollowUpTypeByDesc(FollowUp)

		_custTit = GetField(FieldNumber:=11, ArrayList:=Item)
		_custFname = GetField(FieldNumber:=12, ArrayList:=Item)
		_custSname = GetField(FieldNumber:=13, ArrayList:=Item)
		_vehMake = GetField(FieldNumber:=25, ArrayList:=Item)
		_vehModel = GetField(FieldNumber:=26, ArrayList:=Item)
		_vehVrm = GetField(FieldNumber:=23, ArrayList:=Item)
		_vehRegDate = GetField(FieldNumber:=24, ArrayList:=Item)
		' create the access code to allow access from online booking
		' and add the follow up number to help identify the required details
		_encryptedKeytmp = GetField(FieldNumber:=0, ArrayList:=Item)
		' An empty field 0 leaves _encryptedKey with the value from an earlier call. For "1234.5"
		' the part before the dot is encrypted and ".5" is appended; IndexOf > 0 means a leading
		' dot sends the whole text to the Else branch.
		If _encryptedKeytmp.Length > 0 Then
			If _encryptedKeytmp.IndexOf(".") > 0 Then
				Dim tmp As String
				tmp = _encryptedKeytmp.Split("."c)(1)
				_encryptedKeytmp = _encryptedKeytmp.Split("."c)(0)
				Dim enc As Encrypt = New Encrypt(_encryptedKeytmp)
				_encryptedKey = enc.EncryptedKey & "." & tmp
			Else
				Dim enc As Encrypt = New Encrypt(_encryptedKeytmp)
				_encryptedKey = enc.EncryptedKey
			End If
		End If

		' UserInf position 0 is the staff name, position 1 the staff email.
		_staffName = GetField(FieldNumber:=0, ArrayList:=UserInf)
		_staffEmail = GetField(FieldNumber:=1, ArrayList:=UserInf)

		With tmpDmsDataClass
			.CreateRecordOnly("tmp")
			.CreateRecordOnly("res")
			.data("tmp", 1, 0, 0) = _brNo
			.data("tmp", 2, 0, 0) = _coNo
			If Not (IsNothing(_htmlItem)) Then
				' The html is re-read every call because the replacements below change the
				' collection's own object, so without this a second call would find no
				' placeholders left.
				_htmlItem.DatabaseRead(_dmsDataClass)
				SetHtml(_htmlItem.FollowUpCode, _htmlItem.html)

				.record("res") = .CallProg("WIN.BRANCH.DETAILS", .record("tmp"))
				' The branch reply is split on the AM delimiter; position 0 fills companyname and
				' position 1 branchname.
				_branchDetails = .record("res").StringVal.Split(CChar(AM))
				_sCode = GetField(0, _branchDetails)
				_sName = GetField(1, _branchDetails)

				Try
					With _htmlItem
						' replace the value instances with the appropriate value
						Try
							.html = .html.Replace("&&customertitle&&", _custTit)
						Catch
							.html = .html.Replace("&&customertitle&&", String.Empty)
						End Try

						Try
							.html = .html.Replace("&&customerforename&&", _custFname)
						Catch
							.html = .html.Replace("&&customerforename&&", String.Empty)
						End Try

						Try
							.html = .html.Replace("&&customersurname&&", _custSname)
						Catch
							.html = .html.Replace("&&customersurname&&", String.Empty)
						End Try

						Try
							' Traced with both make and model empty: make becomes "vehicle", so by
							' the model check make is no longer empty and model stays empty,
							' giving "vehicle" once rather than twice.
							If _vehMake.Length = 0 AndAlso _vehModel.Length = 0 Then
								_vehMake = "vehicle"
							End If
							.html = .html.Replace("&&vehiclemake&&", _vehMake)
						Catch
							.html = .html.Replace("&&vehiclemake&&", String.Empty)
						End Try

						Try
							If _vehMake.Length = 0 AndAlso _vehModel.Length = 0 Then
								_vehModel = "vehicle"
							End If
							.html = .html.Replace("&&vehiclemodel&&", _vehModel)
						Catch
							.html = .html.Replace("&&vehiclemodel&&", String.Empty)
						End Try

						Try
							.html = .html.Replace("&&vehiclereg&&", _vehVrm)
						Catch
							.html = .html.Replace("&&vehiclereg&&", String.Empty)
						End Try

						Try
							.html = .html.Replace("&&registrationdate&&", _vehRegDate)
						Catch
							.html = .html.Replace("&&registrationdate&&", String.Empty)
						End Try

						Try
							.html = .html.Replace("&&companyname&&", _sCode)
						Catch
							.html = .html.Replace("&&companyname&&", String.Empty)
						End Try

						Try
							.html = .html.Replace("&&branchname&&", _sName)
						Catch
							' nothing colud be done
						End Try

						Try
							.html = .html.Replace("&&staffname&&", _staffName)
						Catch
							.html = .html.Replace("&&staffname&&", String.Empty)
						End Try

						Try
							.html = .html.Replace("&&staffemail&&", _staffEmail)
						Catch
							.html = .html.Replace("&&staffemail&&", String.Empty)
						End Try

						Try
							' With OnlineUrl set to U, the placeholder becomes an anchor to
							' U?custNo=<key>&jobNo=<code>; an empty OnlineUrl replaces it with
							' nothing, and a Nothing OnlineUrl fails on Length and the Catch
							' blanks it.
							Dim url As String = OnlineUrl
							If url.Length > 0 Then
								Dim tmp As String = "<a href="""
								url = url & "?custNo=" & _encryptedKey & "&jobNo=" & _fuCode
								tmp = tmp & url & """>Click Here for Online Bookings</a>"
								url = tmp
							End If

							.html = .html.Replace("&&online&&", url)
						Catch
							.html = .html.Replace("&&online&&", String.Empty)
						End Try
					End With
				Catch
					'if error arises this is the place to check
					' nothing to do at the moment
				End Try
			End If
		End With

		' Only the branch details call used this instance; template reads go through
		' _dmsDataClass.
		tmpDmsDataClass = Nothing

		InsertItemFields = _htmlItem
	End Function

	''' <summary>
	''' Returns the element at FieldNumber, or an empty string when the index is out of range or the
	''' array is Nothing.
	''' </summary>
	Private Function GetField(ByVal FieldNumber As Integer, ByVal ArrayList() As String) As String
		Dim _value As String = String.Empty

		Try
			_value = ArrayList(FieldNumber)
		Catch
			'  nothing could be done
		End Try

		GetField = _value
	End Function


	Default Public ReadOnly Property templateHtml(ByVal TemplateNumber As Integer) As DmsHtmlTemplate
		Get
			Dim htmlItem As DmsHtmlTemplate

			' Valid numbers run from 1 to Count because the Collection is 1-based; anything else
			' returns Nothing.
			If TemplateNumber > 0 And TemplateNumber <= _templates.Count Then
				htmlItem = DirectCast(_templates(TemplateNumber), DmsHtmlTemplate)
				' where the html is blank fill it from the database read
				If Not (IsNothing(htmlItem)) Then
					' Html is loaded only on first access, so later reads return the cached text,
					' including any text filled in by InsertItemFields.
					If htmlItem.html.Length = 0 Then
						htmlItem.DatabaseRead(_dmsDataClass)
						SetHtml(htmlItem.FollowUpCode, htmlItem.html)
					End If
				End If
				templateHtml = htmlItem
			Else
				templateHtml = Nothing
			End If
		End Get
	End Property

	Default Public ReadOnly Property templateHtml(ByVal FollowUpCode As String) As DmsHtmlTemplate
		Get
			Dim htmlItem As DmsHtmlTemplate
			' Despite the parameter name, the lookup matches the template description, ignoring
			' case.
			htmlItem = GetHtmlItemByFollowUpCode(Code:=FollowUpCode)
			If Not (IsNothing(htmlItem)) Then
				If htmlItem.html.Length = 0 Then
					htmlItem.DatabaseRead(_dmsDataClass)
					SetHtml(htmlItem.FollowUpCode, htmlItem.html)
				End If
			End If

			templateHtml = htmlItem
		End Get
	End Property

	''' <summary>
	''' Copies Html to every item whose FollowUpCode equals the given code, so duplicate codes share
	''' one fetched html; the comparison is case-sensitive.
	''' </summary>
	Private Sub SetHtml(ByVal FollowUpCode As String, ByVal Html As String)
		' update the original templates local store
		Dim itemCount As Integer

		Try
			itemCount = _templates.Count
			For index As Integer = 1 To itemCount
				If (DirectCast(_templates(index), DmsHtmlTemplate).FollowUpCode.Equals(FollowUpCode)) Then
					DirectCast(_templates(index), DmsHtmlTemplate).html = Html
				End If
			Next
		Catch ex As Exception
			frmDmsBase.LogError("DmsHtmlEmailTemplates_SetHtml - Error: " & ex.Message)
		End Try
	End Sub

	Private Function GetFollowUpTypeByDesc(ByVal Desc As String) As String
		' locates the relevant follow up code for the specified description
		Dim template As DmsHtmlTemplate
		Dim item As DmsHtmlTemplate
		template = Nothing

		Try
			For index As Integer = 1 To _templates.Count
				item = DirectCast(_templates(index), DmsHtmlTemplate)
				' Case-insensitive, and the first matching description wins.
				If item.FollowUpDescription.ToUpper().Equals(Desc.ToUpper()) Then
					template = item
					Exit For
				End If
			Next
		Catch ex As Exception
			frmDmsBase.LogError("DmsHtmlEmailTemplates_GetFollowUpTypeByDesc - Error: " & ex.Message)
		End Try

		If IsNothing(template) Then
			GetFollowUpTypeByDesc = String.Empty
		Else
			GetFollowUpTypeByDesc = template.FollowUpCode
		End If
	End Function

	Private Function GetHtmlItemByFollowUpCode(ByVal Code As String) As DmsHtmlTemplate
		' locates the collectio item by the specified follow up code
		Dim template As DmsHtmlTemplate
		Dim item As DmsHtmlTemplate
		template = Nothing

		Try
			For index As Integer = 1 To _templates.Count
				item = DirectCast(_templates(index), DmsHtmlTemplate)
				' Matches on FollowUpDescription, not FollowUpCode; the first case-insensitive
				' match is returned, otherwise Nothing.
				If item.FollowUpDescription.ToUpper().Equals(Code.ToUpper()) Then
					template = item
					Exit For
				End If
			Next
		Catch ex As Exception
			frmDmsBase.LogError("DmsHtmlEmailTemplates_GetHtmlItemByFollowUpCode - Error: " & ex.Message)
		End Try

		GetHtmlItemByFollowUpCode = template
	End Function
End Class

''' <summary>
''' Holds one follow-up type's identifiers and html; html and JangoMail stay empty or Nothing until
''' DatabaseRead succeeds.
''' </summary>
Public Class DmsHtmlTemplate

	Private Const _RPC = "WIN.JANGOMAIL.GET.TEMPLATE"
	Private Const _RPC_RET_REC = "rpcRes"
	Private _fuType As String = String.Empty
	Private _fuName As String = String.Empty
	Private _index As Integer = 0
	Private _templateData As String = String.Empty
	Private _brNo As String = String.Empty
	Private _transGroupID As String = String.Empty
	Private _jangoMailUsername As String = String.Empty
	Private _jangoMailIdNumber As String = String.Empty
	''' <summary>
	''' Built from the fetched html in DatabaseRead.
	''' </summary>
	Private _jmTemplate As JangomailTemplate

	Public Sub New(ByVal FollowUpCode As String, ByVal FollowUpDesc As String, ByVal Ordinal As Integer, ByVal BranchID As String, _
		ByVal GroupID As String, ByVal jmID As String, ByVal IdNo As String)

		Try
			_fuType = FollowUpCode
			_fuName = FollowUpDesc
			_transGroupID = GroupID
			_index = Ordinal
			_brNo = BranchID
			_jangoMailUsername = jmID
			_jangoMailIdNumber = IdNo
		Catch ex As Exception

			frmDmsBase.LogError("DmsHtmlEmailTemplates_New - Error: " & ex.Message)
		End Try
	End Sub
	Public ReadOnly Property JangoMail As JangomailTemplate
		Get
			JangoMail = _jmTemplate
		End Get
	End Property

	Public ReadOnly Property TransactionalGroupID As String
		Get
			TransactionalGroupID = _transGroupID
		End Get
	End Property

	Public ReadOnly Property FollowUpCode As String
		Get
			FollowUpCode = _fuType
		End Get
	End Property
	Public ReadOnly Property FollowUpDescription As String
		Get
			FollowUpDescription = _fuName
		End Get
	End Property

	Public Property html As String
		Get
			html = _templateData
		End Get
		Set(value As String)
			_templateData = value
		End Set
	End Property

	''' <summary>
	''' Reuses the caller's "tmp" and "res" records, creating them if missing, so it can share a
	''' data class with other callers; those records are overwritten each call. A Nothing DataClass
	''' leaves the template unchanged.
	''' </summary>
	Public Sub DatabaseRead(ByRef DataClass As clsDmsData)
		Try
			If Not (IsNothing(DataClass)) Then
				If Not (DataClass.RecordExists("tmp")) Then
					DataClass.CreateRecordOnly("tmp")
				End If
				If Not (DataClass.RecordExists("res")) Then
					DataClass.CreateRecordOnly("res")
				End If
				With (DataClass)
					.data("tmp", 1, 0, 0) = _brNo
					.data("tmp", 2, 0, 0) = _fuType
					' Field 1 carries the branch and field 2 the follow-up code; the whole reply
					' string becomes the html.
					.record("res") = .CallProg(_RPC, .record("tmp"))

					_templateData = .record("res").StringVal
					' The account user and id number are set on the new object so later sends use
					' this template's account values.
					_jmTemplate = New JangomailTemplate(_templateData, _jangoMailIdNumber)
					_jmTemplate.jmID = _jangoMailUsername
					_jmTemplate.jangoIdNumber = _jangoMailIdNumber
				End With
			End If
		Catch ex As Exception
			frmDmsBase.LogError("DmsHtmlEmailTemplates_DatabaseRead - Error: " & ex.Message)
		End Try
	End Sub
End Class
