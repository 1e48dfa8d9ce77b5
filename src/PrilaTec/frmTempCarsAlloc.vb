' Lets a user pick a vehicle to use as a temporary loan car over a date/time window, keeping every
' field in the "tempcar" record of the inherited dms data object. A registration lookup first asks
' a server program whether the VRM is already on file. If it is not, an Hpi descriptive check
' fills the description, model code and loan car id. Confirm packs the record's fields into
' VehicleSelected and closes the form, while Cancel sets VehicleSelected to an empty array, so its
' length tells the two outcomes apart.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DmsObjects
Imports Stimulsoft.Report.Mathematical
Imports Stimulsoft.Base
Imports PrideRel
Imports System.Web.Mail
Imports System.Security.Cryptography

Public Class frmTempCarsAlloc

    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Holds nine entries in order: loan car id, VRM, model text, date from, time from, date to,
    ''' time to, notes, tempcar field 9. It is empty after Cancel and Nothing if the form closes any
    ''' other way.
    ''' </summary>
    Public VehicleSelected() As String


    ''' <summary>
    ''' Set either from the Hpi result, as its first two values joined by ".", or from field 4 of
    ''' the precheck result.
    ''' </summary>
    Private _makemodel As String = String.Empty
    ''' <summary>
    ''' Set to "TEMP" after a fresh Hpi lookup, or to the id returned by the precheck when an
    ''' earlier vehicle is reused.
    ''' </summary>
    Private _locancarId As String = String.Empty
    Private Const _VRMCHECKRPC As String = "WIN.LOANCARS.VRM.CHECK"


    Public Sub New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Seeds tempcar fields 3 to 6 with the period and redraws the bound controls. Any error is
    ''' only logged, so the form still opens.
    ''' </summary>
    Public Sub New(ByVal DateFrom As String, ByVal TimeFrom As String, ByVal DateTo As String, ByVal TimeTo As String)

        Me.New()

        Try

            With dms

                Call .set_data("tempcar", 3, 0, 0, DateFrom)
                Call .set_data("tempcar", 4, 0, 0, TimeFrom)
                Call .set_data("tempcar", 5, 0, 0, DateTo)
                Call .set_data("tempcar", 6, 0, 0, TimeTo)
                .RefreshControls()
                dmsBtnConfirm.Enabled = True

            End With


        Catch ex As Exception

            Call WriteDiagnostics("frmTempCarsAlloc_New - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Public ReadOnly Property ModelCode As String
        Get
            Return _makemodel
        End Get
    End Property

    Public ReadOnly Property LoanCarId As String
        Get
            Return _locancarId
        End Get
    End Property


    Private Sub Confirm()

        Try

            Dim Validate As String = ValidateFields()

            If Validate.Length > 0 Then

                DmsMsgbox("The following field(s) are mandatory and must contain a value: " & Environment.NewLine & Environment.NewLine & Validate, MsgBoxStyle.Information, "Mandatory Fields")

                Exit Sub

            Else

                Dim _DateFrom As String = dms.get_data("tempcar", 3, 0, 0)
                Dim _TimeFrom As String = dms.get_data("tempcar", 4, 0, 0)
                Dim _DateTo As String = dms.get_data("tempcar", 5, 0, 0)
                Dim _TimeTo As String = dms.get_data("tempcar", 6, 0, 0)
                Dim _Notes As String = dms.get_data("tempcar", 7, 0, 0)
                ' When CheckDates returns False the form stays open and VehicleSelected is left
                ' unchanged.
                Dim Good As Boolean = CheckDates()

                If Not Good Then Exit Sub

                VehicleSelected = {_locancarId, dms.get_data("tempcar", 1, 0, 0), DmsModel1.Text, _DateFrom, _TimeFrom, _DateTo,
                                   _TimeTo, _Notes, dms.get_data("tempcar", 9, 0, 0)}

                Me.Close()

            End If

        Catch ex As Exception

            Call WriteDiagnostics("frmTempCarsAlloc_Confirm - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub CancelTempCar()
        ' ReDim to -1 gives a zero-length array rather than Nothing.
        ReDim VehicleSelected(-1)
        Me.Close()
    End Sub

    Private Sub VrmLookUp()
        Try
            Dim txt1 As String = String.Empty

            Dim txt2 As String = String.Empty

            Dim txt3 As String = String.Empty

            Dim vrm = dms.get_data("tempcar", 1, 0, 0)

            ' PreVrmCheck returns False when it has already dealt with the VRM (reuse accepted, or
            ' listed as a branch loan car) or when it failed. The Hpi lookup therefore runs only
            ' for unknown VRMs, or when the user declined reuse.
            Dim Check As Boolean = PreVrmCheck(vrm)

            If Check Then

                Dim hpi As New MinoZa.Hpi

                Call dms.PleaseWait("Obtaining vehicle data...")

                hpi.DescriptiveCheck(
                    dms.get_data("tempcar", 1, 0, 0),
                    False,
                    True
                )

                ' The HpiVehicle record is created whether or not the lookup succeeds, so the
                ' later set_record always has a target.
                If Not dms.RecordExists("HpiVehicle") Then Call dms.CreateRecordOnly("HpiVehicle")

                Call dms.PleaseWaitClear()

                If hpi.HpiSuccessful Then

                    dmsBtnConfirm.Enabled = True

                    Call dms.set_record("HpiVehicle", hpi.BuildCustomerRecord("tmp" & Environment.MachineName))
                    _locancarId = "TEMP"
                    Dim x As String = dms.get_data("HpiVehicle", 1, 0, 0)
                    ' Field 1 of HpiVehicle is multi-valued. For example, values "A" VM "B" VM "C"
                    ' give _makemodel "A.B". With fewer than two values the previous _makemodel is
                    ' kept.
                    Dim Values As String() = x.Split(CType(DorleVo.clsDmsData.VM, Char))
                    Dim Attributes As String() = dms.get_record("HpiVehicle").StringVal.Split(CType(DorleVo.clsDmsData.AM, Char))

                    If Values.Length > 1 Then
                        _makemodel = Values(0) & "." & Values(1)
                    End If

                    ' Joins values 1 to 8 of field 1 with dots into tempcar field 2, the vehicle
                    ' description.
                    Call dms.set_data("tempcar", 2, 0, 0, dms.get_data("HpiVehicle", 1, 1, 0) & "." & dms.get_data("HpiVehicle", 1, 2, 0) & "." & dms.get_data("HpiVehicle", 1, 3, 0) & "." & dms.get_data("HpiVehicle", 1, 4, 0) & "." & dms.get_data("HpiVehicle", 1, 5, 0) & "." & dms.get_data("HpiVehicle", 1, 6, 0) & "." & dms.get_data("HpiVehicle", 1, 7, 0) & "." & dms.get_data("HpiVehicle", 1, 8, 0))


                Else
                    DmsMsgbox("Unable to retrieve any information for this VRM, please try again", MsgBoxStyle.Information, "Vehicle Not Found")
                    dmsTxtVrm.Focus()
                    ' Confirm is disabled after a failed lookup, so the user must look up a VRM
                    ' that succeeds before confirming.
                    dmsBtnConfirm.Enabled = False
                End If

            End If

        Catch ex As Exception

            ' The wait message is cleared here as well, because an exception can skip the clear
            ' after DescriptiveCheck.
            Call WriteDiagnostics("frmTempCarsAlloc_VrmLookUp - Error: " & ex.Message, Nothing)
            Call dms.PleaseWaitClear()
            DmsMsgbox("Unable to retrieve any information for this VRM, please try again", MsgBoxStyle.Information, "Vehicle Not Found")

        End Try
    End Sub
    Private Function ValidateFields() As String

        Dim msg As String = ""

        Return msg

    End Function

    Private Function CheckDates() As Boolean

        Return True


    End Function


    ''' <summary>
    ''' Sends the VRM in field 1 of "precheck" to the server program and reads the reply into
    ''' "checkres". Status "1" means the vehicle was used as a temporary loan before, "2" means it
    ''' is a branch loan car, and any other status returns True.
    ''' </summary>
    Private Function PreVrmCheck(VRM As String) As Boolean

        Try

            With dms


                If Not .RecordExists("precheck") Then Call .CreateRecordOnly("precheck")
                If Not .RecordExists("checkres") Then Call .CreateRecordOnly("checkres")
                Call .set_data("precheck", 1, 0, 0, VRM)

                Call .set_record("checkres", .CallProg(_VRMCHECKRPC, .get_record("precheck")))

                If .get_data("checkres", 1, 0, 0) = "1" Then

                    Dim answer As MsgBoxResult = DmsMsgbox("This vehicle, " & .get_data("checkres", 2, 0, 0) & ", has already been used a temporary loan car.  Do you want to continue with these details", MsgBoxStyle.Question, "Details On File")

                    ' Any answer other than Yes falls through to Return True, so a fresh Hpi
                    ' lookup follows.
                    If answer = MsgBoxResult.Yes Then

                        ' On reuse, the stored description, loan car id and model code are copied
                        ' from the reply, and False stops the Hpi lookup.
                        Call .set_data("tempcar", 2, 0, 0, .get_data("checkres", 2, 0, 0))
                        dmsTxtDateTom.Focus()
                        .RefreshControls()
                        _locancarId = .get_data("checkres", 3, 0, 0)
                        _makemodel = .get_data("checkres", 4, 0, 0)

                        .RefreshControls()
                        dmsBtnConfirm.Enabled = True
                        Return False

                    End If

                ElseIf .get_data("checkres", 1, 0, 0) = "2" Then

                    ' Field 5 holds the branches as multiple values. VM-separated "01" and "02"
                    ' become "01, 02".
                    Dim branchList As String = .get_data("checkres", 5, 0, 0).Replace(VM, ", ")
                    Call DmsMsgbox("This vehicle, " & .get_data("checkres", 2, 0, 0) & ", is listed as a loan car for branch(es) " & branchList & " and cannot be used as a temporary loan.", MsgBoxStyle.Exclamation, "Already Listed")
                    ' Clears the VRM so that a later Confirm is refused as having no registration.
                    .set_data("tempcar", 1, 0, 0, String.Empty)
                    .RefreshControls()
                    dmsTxtVrm.Focus()

                    Return False

                End If

            End With

            Return True

        Catch ex As Exception
            WriteDiagnostics("frmTempCarsAlloc_PreVrmCheck - Error: " & ex.Message, Nothing)
            ' Errors return False, so VrmLookUp stops silently after logging.
            Return False
        End Try

    End Function

    Private Sub dmsBtnConfirm_Click(sender As Object, e As EventArgs) Handles dmsBtnConfirm.Click
        Try
            ' A blank VRM stops here. If reading the VRM throws, the error is only logged and
            ' Confirm still runs below.
            If dms.get_data("tempcar", 1, 0, 0) = "" Then
                DmsMsgbox("no Reg Entered", MsgBoxStyle.Exclamation, "Temporary Loan Car")
                Exit Sub
            End If
        Catch ex As Exception

            Call WriteDiagnostics("frmTempCarsAlloc_dmsBtnConfirm_Click - Error: " & ex.Message, Nothing)

        End Try

        Call Confirm()

    End Sub

    Private Sub dmsBtnCancel_Click(sender As Object, e As EventArgs) Handles dmsBtnCancel.Click
        Call CancelTempCar()
    End Sub

    Private Sub dmsBtnVrmLookUp_Click(sender As Object, e As EventArgs) Handles dmsBtnVrmLookUp.Click
        Call VrmLookUp()
    End Sub

    Private Sub frmTempCarsAlloc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dmsTxtVrm.Focus()
    End Sub
End Class
