' Lets a user pick a temporary loan car by registration on a touch form, and hands the chosen
' details back through the public VehicleSelected array and the ModelCode and LoanCarId
' properties. The lookup button first runs a server check through the loan-car RPC. That check may
' reuse details already on file, or reject a registration listed as a branch loan car. Only
' otherwise does the vehicle-data lookup run, and its make, model and description are copied into
' the tempcar record. Confirm then packs the tempcar fields into VehicleSelected and closes the
' form, while Cancel closes it with an empty array.
Imports DorleVo
Imports DmsObjects
Imports TalvoTia
Imports MinoZa

Public Class frmTempCarsAllocTablet
    Inherits frmDmsBaseTouch

    ''' <summary>
    ''' Stays Nothing until the form is confirmed or cancelled. Confirm fills it with nine values in
    ''' a fixed order: id, reg, model text, from date and time, to date and time, then tempcar
    ''' fields 7 and 9. Cancel leaves it zero-length.
    ''' </summary>
    Public VehicleSelected As String()
    Private _makemodel As String = String.Empty
    Private _locancarId As String = String.Empty
    ''' <summary>
    ''' Server program called by PreVrmCheck; the first field of its reply selects the outcome.
    ''' </summary>
    Const _VRMCHECKRPC As String = "WIN.LOANCARS.VRM.CHECK"

    Public Sub New()
        MyBase.New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        dms = New clsDmsData
        'Add any initialization after the InitializeComponent() call.
        dmsuser = New DmsObjects.User(False)
    End Sub

    ''' <summary>
    ''' Me.New has already run InitializeComponent; a fresh clsDmsData replaces the one it created
    ''' before tempcar fields 3 and 4 get the start date and time.
    ''' </summary>
    Public Sub New(ByVal DateFrom As String, ByVal TimeFrom As String)
        Me.New()

        Try
            dms = New clsDmsData
            With dms
                .dataDate("tempcar", 3) = DateFrom
                .dataTime("tempcar", 4) = TimeFrom
                .RefreshControls()
            End With

            dmsBtnConfirm.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmTempCarsAlloc_New - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property ModelCode() As String
        Get
            Return _makemodel
        End Get
    End Property

    Public ReadOnly Property LoanCarId() As String
        Get
            Return _locancarId
        End Get
    End Property

    Private Sub Confirm()
        Dim CancelNoMandatory As String
        Try
            ' An empty string means no mandatory field is missing; otherwise it holds the field
            ' names shown in the message.
            CancelNoMandatory = ValidateFields()
            If CancelNoMandatory.Length > 0 Then
                dms.DmsMsgbox("The following field(s) are mandatory and must contain a value: " & Environment.NewLine & Environment.NewLine & CancelNoMandatory, MsgBoxStyle.Information, "Mandatory Fields")
                Exit Sub
            End If

            If Not CheckDates() Then
                Exit Sub
            End If

            ' Values come from the bound tempcar record, except the model, which is read from the
            ' DmsModel1 control text.
            VehicleSelected = New String() { _
                            _locancarId, _
                            dms.data("tempcar", 1), _
                            DmsModel1.Text, _
                            dms.dataDate("tempcar", 3), _
                            dms.dataTime("tempcar", 4), _
                            dms.dataDate("tempcar", 5), _
                            dms.dataTime("tempcar", 6), _
                            dms.data("tempcar", 7), _
                            dms.data("tempcar", 9)}
            Close()

        Catch ex As Exception
            WriteDiagnostics("frmTempCarsAlloc_Confirm - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub CancelTempCar()
        ' ReDim to -1 gives a zero-length array, unlike the Nothing left when the form is closed
        ' any other way.
        ReDim VehicleSelected(-1)
        Close()
    End Sub

    Private Sub VrmLookUp()
        Dim HpiVehicle As Hpi
        Dim hpiData() As String

        Try
            Dim vrm As String = String.Empty
            Dim mm As String = String.Empty
            Dim details As String = String.Empty

            ' PreVrmCheck returns False when details on file were accepted, when the reg is a
            ' listed branch loan car, or when the check failed; in each case no vehicle-data
            ' lookup runs.
            If Not PreVrmCheck(dms.data("tempcar", 1)) Then Exit Sub

            HpiVehicle = New Hpi

            dms.PleaseWait("Obtaining vehicle data...")
            HpiVehicle.DescriptiveCheck(dms.data("tempcar", 1), False, True)


            ' The record must exist before it is assigned below.
            If Not dms.RecordExists("HpiVehicle") Then
                dms.CreateRecordOnly("HpiVehicle")
            End If

            ' Cleared before either branch shows its message.
            dms.PleaseWaitClear()

            If HpiVehicle.HpiSuccessful Then
                dmsBtnConfirm.Enabled = True
                dms.record("HpiVehicle") = HpiVehicle.BuildCustomerRecord("tmp" & System.Environment.MachineName)


                _locancarId = "TEMP"

                ' Field 1 holds value-marked parts; with at least two parts, say A and B, the
                ' model code becomes "A.B", otherwise _makemodel keeps its earlier value.
                hpiData = dms.data("HpiVehicle", 1).Split(clsDmsData.VM)
                Dim acdetails() As String = dms.record("HpiVehicle").StringVal.Split(clsDmsData.AM)

                If hpiData.Length > 1 Then
                    _makemodel = hpiData(0) & "." & hpiData(1)
                End If

                ' Joins the first eight values of field 1 with dots into the tempcar description
                ' field.
                dms.data("tempcar", 2) = dms.data("HpiVehicle", 1, 1) & "." & dms.data("HpiVehicle", 1, 2) & "." & dms.data("HpiVehicle", 1, 3) & "." & dms.data("HpiVehicle", 1, 4) & "." & dms.data("HpiVehicle", 1, 5) & "." & dms.data("HpiVehicle", 1, 6) & "." & dms.data("HpiVehicle", 1, 7) & "." & dms.data("HpiVehicle", 1, 8)

            Else
                dms.DmsMsgbox("Unable to retrieve any information for this VRM, please try again", MsgBoxStyle.Information, "Vehicle Not Found")
                dmsTxtVrm.Focus()
                dmsBtnConfirm.Enabled = False
            End If

        Catch ex As Exception
            WriteDiagnostics("frmTempCarsAlloc_VrmLookUp - Error: " & ex.Message, Nothing)
            ' The wait message may still be showing if the failure came during the lookup.
            dms.PleaseWaitClear()
            dms.DmsMsgbox("Unable to retrieve any information for this VRM, please try again", MsgBoxStyle.Information, "Vehicle Not Found")
        End Try
    End Sub

    ''' <summary>
    ''' Returns an empty string, so Confirm never shows the mandatory-field message.
    ''' </summary>
    Private Function ValidateFields() As String
        Dim strMandatory As String = ""
        Return strMandatory
    End Function

    ''' <summary>
    ''' Returns True, so Confirm goes straight on to pack the selection.
    ''' </summary>
    Private Function CheckDates() As Boolean
        Return True
    End Function

    Private Function PreVrmCheck(ByVal VRM As String) As Boolean

        Try
            With dms

                If Not .RecordExists("precheck") Then .CreateRecordOnly("precheck")
                If Not .RecordExists("checkres") Then .CreateRecordOnly("checkres")

                .data("precheck", 1) = VRM

                .record("checkres") = .CallProg(_VRMCHECKRPC, .record("precheck"))


                ' Code 1 means the reg was used before as a temporary loan car, and fields 2 to 4
                ' carry its description, loan car id and model code. Answering Yes takes those
                ' values and returns False so no fresh lookup runs. Answering No falls through to
                ' return True.
                If .data("checkres", 1) = "1" Then

                    If .DmsMsgbox("This vehicle, " & .data("checkres", 2) & ", has already been used a temporary loan car.  Do you want to continue with these details", MsgBoxStyle.Question, "Details On File") = MsgBoxResult.Yes Then

                        .data("tempcar", 2) = .data("checkres", 2)
                        .RefreshControls()

                        _locancarId = .data("checkres", 3)
                        _makemodel = .data("checkres", 4)
                        .RefreshControls()
                        dmsBtnConfirm.Enabled = True

                        Return False
                    End If

                ' Code 2 means the reg is a listed loan car. Field 5 holds its branches as
                ' value-marked parts, which are joined with commas for the message, and the reg is
                ' cleared.
                ElseIf .data("checkres", 1) = "2" Then
                    Dim t As String = .data("checkres", 5).Replace(clsDmsData.VM, ", ")
                    .DmsMsgbox("This vehicle, " & .data("checkres", 2) & ", is listed as a loan car for branch(es) " & t & " and cannot be used as a temporary loan.", MsgBoxStyle.Exclamation, "Already Listed")
                    .data("tempcar", 1) = String.Empty
                    .RefreshControls()
                    dmsTxtVrm.Focus()

                    Return False
                End If
            End With

        Catch ex As Exception
            WriteDiagnostics("frmTempCarsAlloc_PreVrmCheck - Error: " & ex.Message, Nothing)
            Return False
        End Try
        ' Any other code, or a No answer to the code 1 question, lets the lookup go ahead.
        Return True
    End Function

    Private Sub dmsBtnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnConfirm.Click
        Try
            ' An empty reg stops here before Confirm; if reading it throws, the error is logged
            ' and Confirm still runs.
            If dms.data("tempcar", 1) = "" Then
                dms.DmsMsgbox("no Reg Entered", MsgBoxStyle.Exclamation, "Temporary Loan Car")
                Exit Sub
            End If
        Catch ex As Exception
            WriteDiagnostics("frmTempCarsAlloc_dmsBtnConfirm_Click - Error: " & ex.Message, Nothing)
        End Try
        Confirm()
    End Sub

    Private Sub dmsBtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnCancel.Click

        CancelTempCar()

    End Sub

    Private Sub dmsBtnVrmLookUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnVrmLookUp.Click
        VrmLookUp()
    End Sub

    Private Sub frmTempCarsAlloc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dmsTxtVrm.Focus()

    End Sub
End Class
