' Wraps a mail-options dialog for click-to-mail submissions and handles the follow-up dates,
' processed report and Fleet tab actions of the aftersales contact screen. The options wrapper
' reads each setting from the dialog and substitutes a fallback when the read throws or returns
' "default" or blank. Fleet actions take the customer id from column 14 of a FleetReport row, hand
' it to a backend program, dialog or late-bound component, and then call RefAll to reload the
' grid. RefAll also runs whenever the Fleet tab is selected.
Imports DorleVo.DorleVo
Imports DmsObjects
Imports DorleVo
Imports DevExpress.XtraTab

Partial Public Class frmAftersalesContactMangagement
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Values are set explicitly so each member keeps its number (0 to 3) even if the members are
    ''' reordered.
    ''' </summary>
    Public Enum CtmSubmissionType
        CreateOrder = 0
        UploadTemplate = 1
        UploadMailingList = 2
        SubmitForProcessing = 3
    End Enum

    Public Enum ContactMethod
        Phone
        Email
        SMS
    End Enum

    ''' <summary>
    ''' Owns the frmDocMailProperties instance passed in and exposes its settings read-only; call
    ''' Trash once the settings have been read so the dialog is disposed.
    ''' </summary>
    Public Class ClickToMailOptionsSelector

        Private _optsForm As frmDocMailProperties

        Public Sub New(OptionsForm As frmDocMailProperties)
            _optsForm = OptionsForm
        End Sub

        Public ReadOnly Property DocumentType() As String
            Get
                ' Unlike most properties here this read is not wrapped in Try, so an exception
                ' from the dialog reaches the caller; "default" is turned into "A4Letter".
                DocumentType = _optsForm.DocumentType
                If DocumentType = "default" Then DocumentType = "A4Letter"
            End Get
        End Property

        Public ReadOnly Property IsMonoChrome() As Boolean
            Get
                IsMonoChrome = False
                Try
                    IsMonoChrome = _optsForm.IsMonoChrome
                Catch ex As Exception
                End Try
            End Get
        End Property

        Public ReadOnly Property IsDuplex() As Boolean
            Get
                IsDuplex = False
                Try
                    IsDuplex = _optsForm.IsDuplex
                Catch ex As Exception
                End Try
            End Get
        End Property

        Public ReadOnly Property DeliveryType() As String
            Get
                DeliveryType = String.Empty
                Try
                    DeliveryType = _optsForm.DeliveryType
                Catch ex As Exception
                End Try
            End Get
        End Property

        Public ReadOnly Property CourierToSelf() As Boolean
            Get
                CourierToSelf = False
                Try
                    CourierToSelf = _optsForm.CourierToSelf
                Catch ex As Exception
                End Try
            End Get
        End Property

        Public ReadOnly Property DespatchDate() As Date
            Get
                ' Also has no Try, so a failing read propagates instead of returning a fallback.
                DespatchDate = _optsForm.DespatchDate
            End Get
        End Property

        Public ReadOnly Property DespatchASAP() As Boolean
            Get
                DespatchASAP = False
                Try
                    DespatchASAP = _optsForm.DespatchASAP
                Catch ex As Exception
                End Try
            End Get
        End Property

        Public ReadOnly Property AddressNameFormat() As String
            Get
                AddressNameFormat = String.Empty
                Try
                    AddressNameFormat = _optsForm.AddressNameFormat
                    ' "default" means no name format and becomes an empty string, the same value
                    ' returned when the read fails.
                    If AddressNameFormat = "default" Then AddressNameFormat = ""
                Catch ex As Exception
                End Try
            End Get
        End Property

        Public ReadOnly Property AddressNamePrefix() As String
            Get
                AddressNamePrefix = String.Empty
                Try
                    AddressNamePrefix = _optsForm.AddressNamePrefix
                Catch ex As Exception
                End Try
            End Get
        End Property

        Public ReadOnly Property DiscountCode() As String
            Get
                DiscountCode = String.Empty
                Try
                    DiscountCode = _optsForm.DiscountCode
                Catch ex As Exception
                End Try
            End Get
        End Property

        Public ReadOnly Property AddressSectionFont() As String
            Get
                AddressSectionFont = String.Empty
                Try
                    AddressSectionFont = _optsForm.AddressSectionFont
                    ' A blank font becomes "Arial 10", but if the read throws the result stays
                    ' String.Empty, not "Arial 10".
                    If AddressSectionFont = "" Then AddressSectionFont = "Arial 10"
                Catch ex As Exception
                End Try
            End Get
        End Property

        Public ReadOnly Property AddOurAddressToMailing() As Boolean
            Get
                AddOurAddressToMailing = False
                Try
                    AddOurAddressToMailing = _optsForm.AddOurAddressToMailing
                Catch ex As Exception
                End Try
            End Get
        End Property

        ''' <summary>
        ''' Clearing the reference makes a second call do nothing; after Trash, DocumentType and
        ''' DespatchDate throw, while the Try-wrapped properties return their fallbacks.
        ''' </summary>
        Public Sub Trash()
            If Not IsNothing(_optsForm) Then
                _optsForm.Dispose() : _optsForm = Nothing
            End If
        End Sub

    End Class

    ''' <summary>
    ''' Captured before the dialog opens, so the reload uses the method that was current when the
    ''' button was pressed.
    ''' </summary>
    Private Sub DmsButton6_Click_1(sender As Object, e As EventArgs) Handles btnfollow.Click
        'Show a list of follow-up dates for this contact method
        Dim methodID As String = _currentMethod
        Try
            ' _currentRowSelected is one-based, and 0 means nothing selected; selecting row 3
            ' passes DataItem(2).
            If Not IsNothing(_currMeth) AndAlso _currentRowSelected > 0 Then
                Dim frmAftFUD As New frmMimetoViewFollowUpDates()
                frmAftFUD.DataItem = _mimetoClass.DataItem(_currentRowSelected - 1)
                ' Turns the contact method into the caption shown by the follow-up dialog;
                ' unmatched values show "Undefined".
                Select Case _currMeth
                    Case AftersalesContactManagement.ContactMethodType.Agency : frmAftFUD.ViewingFor = "Agency"
                    Case AftersalesContactManagement.ContactMethodType.Email : frmAftFUD.ViewingFor = "Email"
                    Case AftersalesContactManagement.ContactMethodType.Letter : frmAftFUD.ViewingFor = "Letter"
                    Case AftersalesContactManagement.ContactMethodType.Sms : frmAftFUD.ViewingFor = "SMS Message"
                    Case AftersalesContactManagement.ContactMethodType.TelephoneCall : frmAftFUD.ViewingFor = "Telephone Call"
                    Case Else : frmAftFUD.ViewingFor = "Undefined"
                End Select
                frmAftFUD.ShowDialog()
                ' The table is reloaded only when the user confirms and a method id was captured,
                ' so a cancel leaves the grid untouched.
                If Not frmAftFUD.Cancelled Then
                    If methodID <> "" Then
                        LoadMimetoDataTable(methodID)
                    End If
                End If
                frmAftFUD.Dispose() : frmAftFUD = Nothing
            End If
        Catch ex As Exception
            WriteDiagnostics("Error showing MIMETO Follow Up Dates: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton7_Click(sender As Object, e As EventArgs) Handles DmsButton7.Click
        ShowProcessedReport()
    End Sub

    ''' <summary>
    ''' Shown modally and disposed once closed; nothing is refreshed afterwards.
    ''' </summary>
    Private Sub ShowProcessedReport()
        Dim FrmPr As New frmMimetoProcessReport
        FrmPr.ShowDialog()
        FrmPr.Dispose()
    End Sub

    Private Sub tabCtlMain_Selected(sender As Object, e As TabPageEventArgs) Handles tabCtlMain.Selected

        ' Matches on the tab caption, so renaming the "Fleet" page would stop this refresh.
        Select Case e.Page.Text
            Case "Fleet"
                RefAll()
        End Select

    End Sub

    Private Sub FleetReport_RowSelected(RowNo As Integer) Handles FleetReport.RowSelected
        Try
            Dim int_Contact As New Customer
            ' Column 14 holds the customer id for every Fleet action; the grid is refreshed after
            ' the dialog closes so edits show up.
            int_Contact.CustomerId = FleetReport.Item(RowNo, 14)
            int_Contact.DisplayCustomerDialog()
            RefAll()
        Catch ex As Exception
            WriteDiagnostics("frmAftersales.FleetReport_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub FLdel_Click(sender As Object, e As EventArgs) Handles FLdel.Click
        Try
            ' Builds FLtmp with "DEL" in attribute 1 and, in attribute 2, one value per row whose
            ' column 0 is "1". For example, ticked rows 2 and 5 fill values 1 and 2 with their
            ' column 14 ids. If nothing is ticked, "DEL" is sent with no ids.
            If clsDmsData.DmsMsgbox("Remove selected records from MIMETO Fleet?", MsgBoxStyle.YesNo, "Remove Records") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("FLtmp")
                dms.data("FLtmp", 1, 0, 0) = "DEL"
                Dim int_Row As System.Data.DataRow
                Dim int_RowNo As Integer = 0
                For Each int_Row In FleetReport.DataSource.Table.Rows
                    If int_Row.Item(0) = "1" Then
                        int_RowNo = int_RowNo + 1
                        dms.data("FLtmp", 2, int_RowNo, 0) = CStr(int_Row.Item(14))
                    End If
                Next
                dms.CreateRecordOnly("answer")
                dms.record("answer") = dms.CallProg("WIN.MIMETO.FLEET.DELETE", dms.record("FLtmp"))
                RefAll()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmAftersales.FLdel_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub CRJob_Click(sender As Object, e As EventArgs) Handles CRJob.Click

        Try
            ' -1 means no row is selected, so nothing is created.
            Dim int_Row As Integer = FleetReport.SelectedRowIndex
            If int_Row = -1 Then Exit Sub
            Dim int_Temp As New Object
            ' The job card component is loaded by name and used late-bound, so CustomerId and
            ' CreateAppointment are resolved at run time.
            int_Temp = DmsObjects.Functions.LoadMeByName("PrilaTec.dll", "PrilaTec.JobCard", Nothing)
            int_Temp.CustomerId = FleetReport.Item(int_Row, 14)
            int_Temp.CreateAppointment(FleetReport.Item(int_Row, 14))
            RefAll()

        Catch ex As Exception
            WriteDiagnostics("frmAftersales.CRJob_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub jobhistory_Click(sender As Object, e As EventArgs) Handles jobhistory.Click
        Try
            Dim int_temp As Object
            int_temp = DmsObjects.Functions.LoadMeByName("PrilaTec.dll", "PrilaTec.JobCard", Nothing)
            Dim int_Row As Integer = FleetReport.SelectedRowIndex

            int_temp.customerNumber = FleetReport.Item(int_Row, 14)
            ' viewServiceHistory is found and invoked by reflection with two arguments: the
            ' customer id from column 14 and the column 1 value of the same row.
            Dim mi As System.Reflection.MethodInfo
            mi = int_temp.GetType.GetMethod("viewServiceHistory")
            Dim para(1) As Object
            para(0) = FleetReport.Item(int_Row, 14)
            para(1) = FleetReport.Item(int_Row, 1)
            mi.Invoke(int_temp, para)

        Catch ex As Exception
            WriteDiagnostics("frmAftersales.jobhistory_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub addnote_Click(sender As Object, e As EventArgs) Handles addnote.Click
        Dim int_Row As Integer = FleetReport.SelectedRowIndex
        If int_Row = -1 Then Exit Sub
        Dim frmMIMETOFleetNote As New frmMIMETOFleetNote
        ' The note form is keyed by the row's column 14 id, and the grid reloads after it closes.
        frmMIMETOFleetNote._ACMID = FleetReport.Item(int_Row, 14)
        frmMIMETOFleetNote.ShowDialog()
        frmMIMETOFleetNote.Dispose()
        RefAll()
    End Sub

    Private Sub lvwContactMethods_Click(sender As Object, e As EventArgs) Handles lvwContactMethods.Click
        ChangeAction()
    End Sub

    ''' <summary>
    ''' As an Async Sub it returns to the caller at the first Await, so the click handlers that call
    ''' it finish before the grid is reloaded.
    ''' </summary>
    Private Async Sub RefAll()

        Try

            ' The report request carries the user's branch number as attribute 1.
            dms.CreateRecordOnly("fl")
            dms.data("fl", 1, 0, 0) = CStr(dmsuser.BranchNo)

            Await FleetReport.PopulateCallAsync("WIN.MIMETO.FLEET.REPORT", dms.record("fl"), False)

            ' EditColumn is called with False for columns 1 to 13 and _LAST_FIELD but not for
            ' column 0, the tick column that FLdel_Click reads.
            FleetReport.EditColumn(1, False)
            FleetReport.EditColumn(2, False)
            FleetReport.EditColumn(3, False)
            FleetReport.EditColumn(4, False)
            FleetReport.EditColumn(5, False)
            FleetReport.EditColumn(6, False)
            FleetReport.EditColumn(7, False)
            FleetReport.EditColumn(8, False)
            FleetReport.EditColumn(9, False)
            FleetReport.EditColumn(10, False)
            FleetReport.EditColumn(11, False)
            FleetReport.EditColumn(12, False)
            FleetReport.EditColumn(13, False)
            FleetReport.EditColumn(_LAST_FIELD, False)

        Catch ex As Exception
            WriteDiagnostics("Error in refrash Fleet: " & ex.Message, Nothing)
        End Try

    End Sub

End Class
