' Books a test drive for an enquiry by filling numbered fields of the "Record" data record and
' passing it to the program WIN.ENQUIRY.RECORD.TEST.DRIVE. The constructor seeds the stock number,
' date, customer name and default times. The vehicle picker can replace the stock number. btnSave
' adds the times, staff number and enquiry and app ids just before the call. A reply of "1" closes
' the dialog with OK; any other reply is shown to the user.
Imports TalvoTia
Imports DorleVo
Imports DmsObjects

Public Class frmEnquiryRecordTestDrive
    Inherits TalvoTia.frmDmsBase

    Private _stockNo As String = ""
    Private _idEnq As String = ""
    Private _idApp As String = ""


    Public Sub New(appId As String, enqId As String, StockNo As String, custName As String)

        ' This call is required by the designer.
        InitializeComponent()

        '------------------------record variables set up------------------------

        'set record values
        dms.data("Record", 1) = StockNo
        dms.data("Record", 2) = clsDmsData.Date()

        'set default values
        txtTimeS.Time = Date.Now
        ' The end time defaults to one hour after the start, e.g. a 14:00 start gives a 15:00 end.
        txtTimeE.Time = Date.Now.AddHours(1)
        _idEnq = enqId
        _idApp = appId
        dms.data("Record", 5) = custName
        DmsLookup1.DefaultValue = dmsuser.StaffNo
        '----------------------------------------------------------------------
    End Sub

    Private Sub btnChangeVehicle_Click(sender As Object, e As EventArgs) Handles btnChangeVehicle.Click
        Try
            Dim demoVehicle As New frmEnquiryDemoVehicles
            demoVehicle.ShowDialog()
            ' Field 1 is overwritten with whatever the picker returns, replacing the stock number
            ' set in the constructor.
            _stockNo = demoVehicle.stockNumber
            dms.data("Record", 1) = _stockNo
            demoVehicle.Dispose()
            demoVehicle = Nothing

        Catch ex As Exception
            WriteDiagnostics("frmEnquiryRecordTestDrive_btnChangeVehicle_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' The times are converted from their display text only at save, so edits made after
            ' the form opened are included.
            dms.data("Record", 3) = dms.Iconv(txtTimeS.Text, "MT")
            dms.data("Record", 4) = dms.Iconv(txtTimeE.Text, "MT")

            ' The current staff number is used only when field 6 is still empty, so an existing
            ' value is kept.
            If dms.data("Record", 6) = "" Then
                dms.data("Record", 6) = dmsuser.StaffNo
            End If

            dms.data("Record", 7) = _idEnq
            dms.data("Record", 8) = _idApp

            ' An empty "reply" record is created to receive the program's result.
            dms.CreateRecordOnly("reply")
            dms.record("reply") = dms.CallProg("WIN.ENQUIRY.RECORD.TEST.DRIVE", dms.record("Record"))

            ' Field 1 of the reply is "1" on success; any other value is shown as the message
            ' text.
            If dms.data("reply", 1) = "1" Then
                DialogResult = DialogResult.OK
                Close()
            Else
                clsDmsData.DmsMsgbox(dms.data("reply", 1))
            End If
        Catch ex As Exception
            WriteDiagnostics("frmEnquiryRecordTestDrive_btnSave_Click - Error: " & ex.Message)
            clsDmsData.DmsMsgbox("The test drive could not be saved: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            DialogResult = DialogResult.Cancel
            Close()
        Catch ex As Exception
            WriteDiagnostics("frmEnquiryRecordTestDrive_btnCancel_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnTestDrivePrint_Click(sender As Object, e As EventArgs) Handles BtnTestDrivePrint.Click

        Dim document As New Functions
        ' Printing needs an enquiry id; when it is empty, a message is shown and no document is
        ' requested.
        If _idEnq <> "" Then
            document.Printer = Functions.PrintType.StimulSoft
            document.GetDocument("DEMOCARFORM", _idEnq, True, dmsuser.BranchNo, False, 5, 1, True)
        Else
            clsDmsData.DmsMsgbox("Invalid enquiry reference!", MsgBoxStyle.Information, "Cannot load data for this enquiry")
        End If

    End Sub
End Class
