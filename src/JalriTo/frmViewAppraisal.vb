' Loads a vehicle's appraisal record through the shared DMS data object. The registration given to
' the constructor is stored without spaces. On load, the form creates the "pars" and "result"
' records and then sends a GET request with that registration to a remote program. Errors are
' written to diagnostics and are not raised.
Imports DorleVo.clsDmsData

Public Class frmViewAppraisal

#Region "Declarations"
    Private Const _RPC As String = "WIN.APPRAISAL.RECORD"
    ''' <summary>
    ''' Stays empty when the form is opened without a registration, and then no request is sent.
    ''' </summary>
    Private _vrm As String = String.Empty
#End Region

#Region "Constructors and Destructors"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal VehicleRegistration As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            ' For example, " AB12 CDE " becomes "AB12CDE".
            _vrm = Trim(VehicleRegistration).Replace(" ", "")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmViewAppraisal.New - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Form Load and Unload"

    Private Sub frmViewOnlyAppraisal_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try
            With dms
                ' Both records must exist before GetAppraisalRecord writes into them.
                .CreateRecordOnly("pars")
                .CreateRecordOnly("result")
                GetAppraisalRecord()
            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmViewAppraisal.frmViewOnlyAppraisal_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region " Application Procedures "

    Private Sub GetAppraisalRecord()

        Try
            If _vrm.Length > 0 Then

                With dms
                    ' Field 1 holds the request verb and field 2 holds the registration.
                    .data("pars", 1) = "GET"
                    .data("pars", 2) = _vrm
                    ' The reply replaces the result record, whose text is then split on AM.
                    .record("result") = .CallProg(_RPC, .record("pars"))
                    Dim list() = .record("result").StringVal.Split(AM)
                End With

            End If


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmViewAppraisal.GetAppraisalRecord - Error: " & ex.Message, Nothing)
        End Try

    End Sub


#End Region

End Class
