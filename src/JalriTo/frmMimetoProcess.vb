' Lets a user pick a contact method and then lists the customers fetched for it. On load,
' PopulateMain sets the column headers of both tables, builds a MimetoBase and shows the
' description of each active method in tblMethods. A row click goes through GetItems, which calls
' the WIN.MIMETO.DATA program with branch, method value, staff name and machine name, then fills
' tblMain. Each returned record is split on value marks into a DataItem, whose properties read
' fixed 0-based positions of that array. _baseClass is shared by the load and click paths, so
' clicks rely on PopulateMain having run first.
Imports DorleVo

Public Class frmMimetoProcess

#Region "Variables"

	Private _baseClass As MimetoBase

#End Region

#Region "Events"

	''' <summary>
	''' Form load event.
	''' </summary>
	Private Sub frmMimetoProcess_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
		Try
			PopulateMain()
		Catch ex As Exception
			WriteDiagnostics("JalriTo.frmMimetoProcess.frmMimetoProcess_Load - Error: " & ex.Message)
		End Try
	End Sub

    Private Sub PopulateMain()
        Try
            With tblMethods
                .ClearTable()
                .ColHeaderDesc(1) = "Contact Method"
            End With
            With tblMain
                .ColHeaderDesc(1) = "Customer Name"
                .ColHeaderDesc(2) = "Make/Model"
                .ColHeaderDesc(3) = "Registration"
                .ColHeaderDesc(4) = "Reg Date"
                .ColHeaderDesc(5) = "Last Contact Date"
                .ColHeaderDesc(6) = "Last Inv Date"
				.ColHeaderDesc(7) = "Job Type"
				.ColHeaderDesc(8) = "Contact Method Value"
			End With
            _baseClass = New MimetoBase()
            ' MimetoBase positions run from 1 to TotalCount. Inactive methods are skipped, so table
            ' rows do not line up with these positions.
            For iRow As Integer = 1 To _baseClass.TotalCount
                If _baseClass(iRow).Active = True Then tblMethods.AddRow({_baseClass(iRow).Description})
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoProcess.PopulateMain - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Table 1 row click.
    ''' </summary>
    Private Sub tblMethods_RowClick(ByVal RowNo As Integer) Handles tblMethods.RowClick
        Try
            GetItems(RowNo)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoProcess.tblMethods_RowClick - Error: " & ex.Message)
        End Try
	End Sub

#End Region

#Region "Functions And Subs"

	Private Sub GetItems(ByVal RowNumber As Integer)
		Try
			tblMain.ClearTable()
			Dim noItems As Long = 0
			' Looks up the method by the clicked row's first cell, which holds the method
			' description, not by RowNumber; a Nothing result leaves tblMain cleared and empty.
			Dim cSel = _baseClass(tblMethods.data(RowNumber, 1, 1))
			If Not IsNothing(cSel) Then
				With dms
					.CreateRecordOnly("itemsargs")
					.CreateRecordOnly("itemsdata")
					.data("itemsargs", 1, 0, 0) = dmsuser.BranchNo 'using branch
					.data("itemsargs", 2, 0, 0) = cSel.Value 'contact method
					.data("itemsargs", 3, 0, 0) = dmsuser.StaffName 'computer user name
					.data("itemsargs", 4, 0, 0) = System.Environment.MachineName 'LocalMachineName
					' The returned record replaces itemsdata; its field 4 holds the item count and
					' the items themselves start at field 5.
					.record("itemsdata") = .CallProg("WIN.MIMETO.DATA", .record("itemsargs"))
					Try
						' If field 4 is not a valid integer, the exception is swallowed, noItems
						' stays 0 and no rows are added.
						noItems = Integer.Parse(.data("itemsdata", 4, 0, 0))
						Dim noLines As Long = .Dcount("itemsdata")
					Catch
					End Try
					' With a count of 3, the loop reads fields 5, 6 and 7.
					For iRow As Integer = 5 To 4 + noItems
						' Splitting on the value mark gives the 0-based array that the DataItem
						' properties index into.
						Dim cMimeto As New DataItem(.data("itemsdata", iRow, 0, 0).Split(clsDmsData.VM))
						' Only four cells come from the item; the last four are empty strings so
						' that each row has the eight columns set in PopulateMain.
						tblMain.AddRow({cMimeto.CustomerFullName,
										cMimeto.VehicleMakeModel,
										cMimeto.VehicleRegNum,
										cMimeto.VehicleRegDate,
										"", "", "", ""})
					Next
				End With
			End If

		Catch ex As Exception
			WriteDiagnostics("JalriTo.frmMimetoProcess.GetItems - Error: " & ex.Message)
		End Try
	End Sub

#End Region

End Class

Public Class DataItem
	Inherits TalvoTia.frmDmsBase

#Region "Variables"

	Private _raw() As String

#End Region

#Region "New"

	''' <summary>
	''' The array reference is kept as given and is not copied. The properties index into it on
	''' every read, so positions up to 26 must exist for each getter to succeed.
	''' </summary>
	Public Sub New(ByVal Data() As String)
		Try
			_raw = Data
		Catch ex As Exception
			WriteDiagnostics("JalriTo.frmMimetoProcess.New - Error: " & ex.Message)
		End Try
	End Sub

#End Region

#Region "Properties"

	'Carries the MIMETO_ID
	Public ReadOnly Property MimetoId As String
		Get
			Return _raw(0)
		End Get
	End Property

	'Carries the registration mark
	Public ReadOnly Property RegistrationMark As String
		Get
			' Reads the same position as VehicleRegNum.
			Return _raw(23)
		End Get
	End Property

	'Carries the job type
	Public ReadOnly Property JobType As String
		Get
			Return _raw(1)
		End Get
	End Property

	'Concat name
	Public ReadOnly Property CustomerFullName As String
		Get
			' Joins positions 11, 12 and 13, adding one space only between non-empty parts: an
			' empty title with "Ann" and "Lee" gives "Ann Lee", while "Mr", an empty first name
			' and "Lee" give "Mr Lee". An array that is too short is logged and gives Nothing.
			Try
				Dim sName As String = String.Empty
				sName = _raw(11)
				If sName <> "" AndAlso _raw(12) <> "" Then sName &= " "
				sName &= _raw(12)
				If sName <> "" AndAlso _raw(13) <> "" Then sName &= " "
				sName &= _raw(13)
				Return sName
			Catch ex As Exception
				WriteDiagnostics("JalriTo.frmMimetoProcess.CustomerFullName - Error: " & ex.Message)
				Return Nothing
			End Try
		End Get
	End Property

	'Models title
	Public ReadOnly Property CustomerTitle As String
		Get
			Return _raw(11)
		End Get
	End Property

	'Models first name
	Public ReadOnly Property CustomerFirstName As String
		Get
			Return _raw(12)
		End Get
	End Property

	'Models last name
	Public ReadOnly Property CustomerSurname As String
		Get
			Return _raw(13)
		End Get
	End Property

	'Make and model code to text
	Public ReadOnly Property VehicleMakeModel As String
		Get
			Try
				Dim sVehicleMakeModel As String = String.Empty
				' Positions 25 and 26 are shown as make/model, with "?" for each empty part:
				' "Ford" with an empty model gives "Ford/?", and both empty give "?/?".
				sVehicleMakeModel = _raw(25)
				If sVehicleMakeModel = "" Then
					sVehicleMakeModel = "?"
				End If
				sVehicleMakeModel &= "/" & _raw(26)
				If _raw(26) = "" Then
					sVehicleMakeModel &= "?"
				End If
				Return sVehicleMakeModel
			Catch ex As Exception
				WriteDiagnostics("JalriTo.frmMimetoProcess.VehicleMakeModel - Error: " & ex.Message)
				Return Nothing
			End Try
		End Get
	End Property

    Public ReadOnly Property VehicleRegNum As String
        Get
            Return _raw(23)
        End Get
    End Property

	Public ReadOnly Property VehicleRegDate As String
		Get
			Return _raw(24)
		End Get
	End Property

#End Region

End Class
