' Lets the user pick a new surcharge extension date for one customer and part. The second
' constructor stores the customer, part and outstanding quantity. On load, the form styles its
' controls and asks "WIN.SURCHARGE.CUSTINFO" for the current expiry date, the latest allowed date
' and a position value. It also creates the "update" record, and field 1 of that record holds the
' proposed new date. OK checks that date against the fetched range and sends it back with a "SET"
' call. The caller reads the result from NewExtDate.
Imports TalvoTia
Imports DorleVo.clsDmsData

Public Class frmPartsSurchargeCustExtend

    Dim _custnumber As String = String.Empty
    Dim _custname As String = String.Empty
    Dim _partnumber As String = String.Empty
    Dim _qtyOs As String = String.Empty
    Dim _mvPos As String = String.Empty
    Dim _info() As String
    ''' <summary>
    ''' Set before every close the form makes itself, so the Closing handler does not ask about
    ''' discarding changes.
    ''' </summary>
    Dim _cancelled As Boolean = False
    Dim _validationErr As String = String.Empty
    ''' <summary>
    ''' Holds the fetched expiry date after load, the validated date after a successful OK, and an
    ''' empty string after Cancel.
    ''' </summary>
    Public NewExtDate As String = String.Empty

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Callers should use this overload, because the parameterless one leaves customer, part and
    ''' quantity empty for the lookup.
    ''' </summary>
    Public Sub New(ByVal CustomerNumber As String,
                   ByVal CustomerName As String,
                   ByVal PartNumber As String,
                   ByVal osQuant As String)

        Me.New()

        _custnumber = CustomerNumber
        _custname = CustomerName
        _partnumber = PartNumber
        _qtyOs = osQuant

    End Sub

    Private Sub frmPartsSurchargeCustExtend_Load(ByVal sender As Object,
                                                 ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ReForm()
            GetInfo()
            ' The OK, Closing and UpdateRecord handlers all read field 1 of this record, so they
            ' depend on it being created here.
            dms.CreateRecordOnly("update")

        Catch ex As Exception
            WriteDiagnostics("frmPartsSurchargeCustExtend_frmPartsSurchargeCustExtend_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ReDrawTextBox(ByVal Box As TextBox)

        Try
            Box.BackColor = System.Drawing.Color.WhiteSmoke
            Box.BorderStyle = System.Windows.Forms.BorderStyle.None
            Box.Text = String.Empty

        Catch ex As Exception
            WriteDiagnostics("frmPartsSurchargeCustExtend_ReDrawTextBox - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ColourPanel(ByVal Pnl As Panel)

        Try
            Pnl.BackColor = System.Drawing.Color.WhiteSmoke
            Pnl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle

        Catch ex As Exception
            WriteDiagnostics("frmPartsSurchargeCustExtend_ColourPanel - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ReForm()

        Try
            ReDrawTextBox(txtCust)
            ' Shown as "name [ number ]"; the other boxes are cleared here and filled later by
            ' GetInfo.
            txtCust.Text = _custname & " [ " & _custnumber & " ]"
            ReDrawTextBox(txtPart)
            ReDrawTextBox(txtExpDate)
            ReDrawTextBox(txtMaxDate)

            ColourPanel(Panel1)
            ColourPanel(Panel2)
            ColourPanel(Panel3)
            ColourPanel(Panel4)

        Catch ex As Exception
            WriteDiagnostics("frmPartsSurchargeCustExtend_ReForm - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fields 1 to 5 of "tmp" carry customer, part, quantity, the "GET" action and branch. The
    ''' reply in "res" is split on AM into max date, expiry date, part text and position value.
    ''' </summary>
    Private Sub GetInfo()

        Try
            With dms
                If Not .RecordExists("tmp") Then .CreateRecordOnly("tmp")
                If Not .RecordExists("res") Then .CreateRecordOnly("res")
                .set_data("tmp", 1, 0, 0, _custnumber)
                .set_data("tmp", 2, 0, 0, _partnumber)
                .set_data("tmp", 3, 0, 0, _qtyOs)
                .set_data("tmp", 4, 0, 0, "GET")
                .set_data("tmp", 5, 0, 0, frmDmsBase.dmsuser.BranchNo)
                .set_record("res", .CallProg("WIN.SURCHARGE.CUSTINFO", .get_record("tmp")))
            End With

            _info = dms.get_record("res").StringVal.Split(CChar(AM))

            ' A max date of "0" is replaced by the expiry date. Then the only date that passes
            ' ExtensionValid is the expiry date itself.
            If _info(0) = "0" Then _info(0) = _info(1)

            txtPart.Text = _info(2)
            txtExpDate.Text = _info(1)
            txtMaxDate.Text = _info(0)
            NewExtDate = txtExpDate.Text
            ' Stored so UpdateRecord can pass it back as field 5 of the "SET" call.
            _mvPos = _info(3)

        Catch ex As Exception
            WriteDiagnostics("frmPartsSurchargeCustExtend_GetInfo - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmPartsSurchargeCustExtend_Closing(ByVal sender As Object,
                                                    ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        Try
            ' The user is prompted only when a date has been entered and the form did not close
            ' itself; answering No keeps the form open.
            If dms.RecordExists("update") Then
                If dms.get_data("update", 1, 0, 0).Length > 0 And Not _cancelled Then
                    If DmsMsgbox("Close form and discard extension date",
                                 MsgBoxStyle.Question + MsgBoxStyle.YesNo,
                                 "Lose Changes?") = MsgBoxResult.No Then e.Cancel = True
                End If
            End If

        Catch ex As Exception
            WriteDiagnostics("frmPartsSurchargeCustExtend_frmPartsSurchargeCustExtend_Closing - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles dmsBtnCancel.Click

        Try
            _cancelled = True
            NewExtDate = String.Empty
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmPartsSurchargeCustExtend_dmsBtnCancel_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles dmsBtnOK.Click

        Try
            ' With no date entered, OK just closes the form and leaves NewExtDate at the fetched
            ' expiry.
            If dms.get_data("update", 1, 0, 0).Length = 0 Then
                _cancelled = True
                Me.Close()
                Exit Sub
            End If
            If ExtensionValid() Then
                UpdateRecord()
            Else
                DmsMsgbox(_validationErr,
                          MsgBoxStyle.Information,
                          "Validation Error")
            End If

        Catch ex As Exception
            WriteDiagnostics("frmPartsSurchargeCustExtend_dmsBtnOK_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The "SET" layout differs from "GET": field 1 is the new date, then customer, part, action,
    ''' position and branch. Resetting "tmp" first clears fields left over from the lookup. The form
    ''' closes without inspecting the reply in "res".
    ''' </summary>
    Private Sub UpdateRecord()

        Try
            With dms

                .resetrecord("tmp")
                .set_data("tmp", 1, 0, 0, dms.get_data("update", 1, 0, 0))
                .set_data("tmp", 2, 0, 0, _custnumber)
                .set_data("tmp", 3, 0, 0, _partnumber)
                .set_data("tmp", 4, 0, 0, "SET")
                .set_data("tmp", 5, 0, 0, _mvPos)
                .set_data("tmp", 6, 0, 0, frmDmsBase.dmsuser.BranchNo)
                .set_record("res", .CallProg("WIN.SURCHARGE.CUSTINFO", .get_record("tmp")))

            End With

            _cancelled = True
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmPartsSurchargeCustExtend_UpdateRecord - Error: " & ex.Message)
        End Try
    End Sub

    Private Function ExtensionValid() As Boolean

        Try
            Dim ok As Boolean = True
            Dim expDate, maxDate, newDate As Date

            ' If GetInfo failed and _info was never filled, or a field is not a date, the error is
            ' caught here and turned into the message shown to the user.
            Try
                expDate = CDate(_info(1))
                maxDate = CDate(_info(0))
                newDate = CDate(dms.get_dataDate("update", 1, 0, 0))
            Catch ex As Exception
                _validationErr = "Unable to calculate valid date range, missing or incomplete purchase information"
                Return False
            End Try

            ' Both bounds are inclusive. With expiry 10 March and max 31 March, dates from 10
            ' March through 31 March pass, 9 March fails the first test and 1 April fails the
            ' second.
            If newDate < expDate Then
                ok = False
                _validationErr = "Extension date must be later than customer expiry date"
            ElseIf newDate > maxDate Then
                ok = False
                _validationErr = "Extension date can not be later than the last supplier return date"
            Else
                ok = newDate >= expDate And newDate <= maxDate
            End If

            ' The short date format follows the current culture, so callers get it in the local
            ' form.
            If ok Then NewExtDate = newDate.ToShortDateString

            Return ok

        Catch ex As Exception
            WriteDiagnostics("frmPartsSurchargeCustExtend_ExtensionValid - Error: " & ex.Message)
            Return False
        End Try
    End Function

End Class
