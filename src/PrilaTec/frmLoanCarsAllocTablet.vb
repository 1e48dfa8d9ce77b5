Imports TalvoTia
Imports DorleVo

''' <summary>
''' Loan Car allocation form
''' </summary>
'''
Public Class frmLoanCarsAllocTablet
    Inherits frmDmsBaseTouch


#Region " Public code "

    ''' <summary>
    ''' Get/Set the SelectedVehicle details
    ''' </summary>
    '''
    Public SelectedVehicle() As String = New String() {}

    ''' <summary>
    ''' Get/Set the ApptTime for the Loan car booking
    ''' </summary>
    '''
    Public ApptTime As String = String.Empty

    ''' <summary>
    ''' Get/Set the Viewonly flag to disable allocations
    ''' </summary>
    ''' <remarks>added for loan car viewing</remarks>
    '''
    Public ViewOnly As Boolean = False

#End Region

#Region " Private code "

    ''' <summary>
    ''' Variable to hold the selected Row
    ''' </summary>
    '''
    Private _currRow As Integer = 0

    ''' <summary>
    ''' Constants for report
    ''' </summary>
    '''
    Private Const _REPRPC As String = "WIN.LOANCARS.GET.DISPLAY"

    ''' <summary>
    ''' The requested date
    ''' </summary>
    '''
    Private _reqDate As Date

    ''' <summary>
    ''' Contains the appointment and vehicle information
    ''' </summary>
    Private _selectedItem() As Object

#End Region

#Region " New code "
    ''' <summary>
    ''' Creates an instance of this form
    ''' </summary>
    ''' 
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        'instantiate dms object
        dms = New clsDmsData

        'instantiate user object
        dmsuser = New DmsObjects.User(False)

        'default dialog result to None
        DialogResult = Windows.Forms.DialogResult.None

    End Sub

    Public Sub New(ByVal DateRequired As Date)
        ' Running the parameterless constructor first creates dms and dmsuser before the date
        ' is stored. A form built without a date keeps the default Date value, and the report
        ' is requested for that date.
        MyClass.New()
        _reqDate = DateRequired
    End Sub
#End Region

#Region " Control code "
    ''' <summary>
    ''' Confirms the allocation of the selected vehicle.
    ''' </summary>
    ''' 
    Private Sub BtnAllocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllocate.Click

        ' Only RowClicked enables this button, and it is skipped when ViewOnly is set, so
        ' view-only use cannot allocate this way.
        ShowConfirm()

    End Sub

    ''' <summary>
    ''' Gets the selected row and its value then shows confirmation for allocation.
    ''' </summary>
    '''
    Private Sub dmsRepCars_RowClicked(ByVal rowno As Integer) Handles dmsRepCars.RowClicked
        'need to be able to disable allocation for view only. 
        'e.g. view allocated loan car for a repair order
        If Not ViewOnly Then
            ' The button is enabled before the Try, so it stays enabled even if reading the
            ' clicked row fails.
            btnAllocate.Enabled = True
            Try
                _currRow = rowno
                ' The row's columns are used by position: 1 is the registration, 2 the
                ' make/model, 3 availability, 5 the vehicle ID and 6 the rank.
                Dim tmprow = dmsRepCars(_currRow)
                Dim selectrow As Object = tmprow.Row.ItemArray()
                _selectedItem = selectrow
                lblSelected.Text = _selectedItem(1).ToString & " " & _selectedItem(2).ToString
            Catch ex As Exception
                _selectedItem = Nothing
                lblSelected.Text = String.Empty
                WriteDiagnostics("Error reading Loan Car row " & rowno.ToString & ": " & ex.Message, Nothing)
            End Try
        End If
    End Sub

    Private Sub dmsRepCars_RowSelected(ByVal RowNo As Integer) Handles dmsRepCars.RowSelected
        If Not ViewOnly Then
            ' Selecting a row confirms it straight away, without the Allocate button.
            ShowConfirm()
        End If
    End Sub

    Private Sub btnTempVehicle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTempVehicle.Click
        ShowTempConfirm()
    End Sub

#End Region

#Region " Form code "

    ''' <summary>
    ''' Handles the loading event for the form
    ''' </summary>
    '''
    Private Sub frmLoanCarsAlloc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            'initialize labels
            Try
                lblSelected.Text = String.Empty
                lblRequired.Text = _reqDate.ToShortDateString
            Catch
            End Try

            'populate report
            PopulateReport()

        Catch
        End Try

    End Sub

#End Region

#Region " Private methods "

    ''' <summary>
    ''' Populates the report using the required date and branch
    ''' </summary>
    '''
    Private Sub PopulateReport()

        Try
            With dms

                'prepare the report arguments record
                If Not .RecordExists("repArgs") Then
                    ' The record is created only once and reused on later calls.
                    .CreateRecordOnly("repArgs")
                End If

                'populate report arguments record with data
                .Data("repArgs", 1, 0, 0) = dmsuser.BranchNo.ToString
                ' ToShortDateString follows the current culture, so the date text sent depends
                ' on the machine's settings.
                .Data("repArgs", 2, 0, 0) = _reqDate.ToShortDateString

                'write diagnostic that we are calling the rpc
                WriteDiagnostics("Calling RPC WIN.LOANCARS.GET.DISPLAY with Date Required set to: " & _reqDate.ToShortDateString, Nothing)

                'call report
                dmsRepCars.PopulateCall(_REPRPC, .Record("repArgs"), False)

            End With

        Catch ex As Exception

            'disable the Allocation button if there is an error populating the report
            btnAllocate.Enabled = False

            'write diagnostic that there was an error populating the report
            WriteDiagnostics("Error populating Loan Car Allocation Report: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub ShowConfirm()
        ' _selectedItem is set only by a row click. Until then, the null check below shows the
        ' prompt.
        If _currRow >= 0 Then
            If Not IsNothing(_selectedItem) Then
                ' Allocation needs column 3 to be exactly "Yes". Any other text, including an
                ' empty value, stops here with a message and leaves the form open.
                If _selectedItem(3).ToString <> "Yes" Then
                    clsDmsData.DmsMsgbox("Loan car not available!", MsgBoxStyle.Exclamation, "Loan Car not Available")
                    Exit Sub
                End If
                Try
                    ' The "00" format pads the row number to two digits, so row 7 is logged as
                    ' "07".
                    WriteDiagnostics("Performing confirmation of Loan Car allocation for item " & _currRow.ToString("00"), Nothing)
                    Dim VehicleID As String = _selectedItem(5).ToString
                    Dim VehicleRank As String = _selectedItem(6).ToString
                    Dim vehdate As String = txtDateReq.Text
                    Dim vehreg As String = _selectedItem(1).ToString
                    Dim makemodel As String = _selectedItem(2).ToString
                    WriteDiagnostics("Vehicle Selected: " & vehreg & " - " & makemodel, Nothing)
                    WriteDiagnostics("Instantiating PrilaTec.frmLoanCarConfirm...", Nothing)
                    ' The caller reads this layout by position: row column 0, registration,
                    ' make/model, date text, ApptTime, rank, a fixed "17:00", then an empty
                    ' string.
                    SelectedVehicle = New String() {_selectedItem(0).ToString, vehreg, makemodel, vehdate, ApptTime, VehicleRank, "17:00", ""}

                    If SelectedVehicle.Length > 0 Then
                        'confirmed properly, all good so set dialogresult
                        WriteDiagnostics("Vehicle " & vehreg & " confirmed, closing form...", Nothing)
                        ' OK tells the caller to read SelectedVehicle. The constructor starts
                        ' DialogResult as None.
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                        Me.Close()
                    Else
                        WriteDiagnostics("Vehicle Confirmaion Cancelled!", Nothing)
                        Exit Sub
                    End If
                Catch
                End Try
            Else
                clsDmsData.DmsMsgbox("Please """"Click"""" a vehicle to select", MsgBoxStyle.Information, "No Vehicle Selected")
                Exit Sub
            End If
        Else
            WriteDiagnostics("No selection registered", Nothing)
        End If
    End Sub

    Private Sub ShowTempConfirm()
        Try
            WriteDiagnostics("Performing confirmation using a TEMPorary vehicle...", Nothing)
            ' The label holds the short date string set in Load, so that text is what the
            ' temporary vehicle form receives.
            Dim s As String = lblRequired.Text
            Dim frmTempAlloc As New frmTempCarsAllocTablet(s, ApptTime)
            frmTempAlloc.ShowDialog()
            SelectedVehicle = frmTempAlloc.VehicleSelected
            ' Disposal has its own Try, so a failure there still reaches the result check.
            Try
                frmTempAlloc.Dispose()
                frmTempAlloc = Nothing
            Catch
            End Try
            ' Only a non-empty result closes this form with OK. Otherwise this form stays open
            ' for another choice.
            If SelectedVehicle.Length > 0 Then
                'confirmed properly, all good so set dialogresult
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch
        End Try
    End Sub
#End Region

End Class
