' Shows the appointments for one enquiry and returns the chosen appointment id and stock number to
' the caller. On load, the enquiry number is placed in a "tmp" record and passed to the grid's
' PopulateCallAsync. Picking a row stores the two values, sets OK and closes. The closing handler
' refuses any close that has no appointment id unless DialogResult is Cancel. Callers read AppID
' and stockNo after an OK result.
Imports DorleVo

Public Class frmEnquirySelectAppointment
#Region "Variables"

    Private _AppId As String = ""
    Private _enqId As String = ""

    Private _stockNo As String = ""

#End Region


#Region "ClassOverloads"
    ''' <summary>
    ''' The enquiry number is only stored here; the Load handler uses it to fill the grid.
    ''' </summary>
    Public Sub New(ByVal enqNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        _enqId = enqNo


    End Sub

#End Region
#Region "Properties"

    Public ReadOnly Property AppID() As String
        Get
            Return _AppId
        End Get
    End Property

    Public ReadOnly Property stockNo As String
        Get
            Return _stockNo
        End Get
    End Property

#End Region

#Region "Events"


    Private Sub rptSelectAppointment_RowSelected(ByVal RowNo As Integer) Handles rptSelectAppointment.RowSelected
        Try


            ' Both values are set before DialogResult, so FormClosing sees a non-empty id and lets
            ' the close proceed.
            _AppId = rptSelectAppointment.Item(RowNo, 0)
            _stockNo = rptSelectAppointment.Item(RowNo, 1)
            DialogResult = DialogResult.OK
            Close()

        Catch ex As Exception
            WriteDiagnostics("frmEnquirySelectAppointment_rptSelectAppointment - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmEnquirySelectAppointment_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Cancel is the only way out without a selection; any other close is cancelled and the
            ' message is shown.
            If _AppId = "" And DialogResult <> DialogResult.Cancel Then
                clsDmsData.DmsMsgbox("Please Select an Appointment or create a new one", MsgBoxStyle.OkOnly, "")

                e.Cancel = True
            End If
        Catch ex As Exception
            WriteDiagnostics("frmEnquirySelectAppointment_FormClosing - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Sub frmEnquirySelectAppointment_Load() Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
            ' The enquiry number goes into position 1, 0, 0 of the record, which is then the
            ' call's argument.
            dms.set_data("tmp", 1, 0, 0, _enqId)
            rptSelectAppointment.PopulateCallAsync("WIN.ENQUIRY.DISPLAY.DEMOS", dms.record("tmp"), False)

        Catch ex As Exception
            dms.PleaseWaitClear()
            WriteDiagnostics("rmEnquirySelectAppointment_FormLoaded - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

End Class
