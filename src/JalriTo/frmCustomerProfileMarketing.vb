' Edits a customer's marketing flags. The constructor fetches the customer's marketing record
' through a server program and maps two of its fields onto check boxes. The check box handlers
' then write each change straight back into that record. On closing, the record is sent to a
' matching save program unless Cancel set the flag first. A separate button fetches a portal link
' for the same customer and copies it to the clipboard.
Imports DorleVo.clsDmsData
Public Class frmCustomerProfileMarketing
    Private _CustomerId As String
    Private _Cancel As Boolean = False

    Sub New(ByVal CustomerId As String)
        InitializeComponent()
        _CustomerId = CustomerId
        dms.createrecord("SalesProfile", "CUSTOMERS.PROFILE.SALES", MainCustomerId, DorleVo.clsDmsData.ReadAction.HardRead)

        ' The customer id goes in field 1 of a scratch record, which is the only input to the
        ' fetch program; the reply replaces the Marketing record.
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = _CustomerId
        dms.CreateRecordOnly("Marketing")
        dms.Record("Marketing") = dms.CallProg("WIN.CUSTOMER.PROFILE.MARKETING.GET", dms.Record("tmp"))
        ' Field 14 holds the fleet flag; an empty or non-numeric value counts as 0, so only a
        ' stored 1 checks the box.
        Dim Marketing1 As Integer = If(IsNumeric(dms.Data("Marketing", 14, 0, 0)), CInt(dms.Data("Marketing", 14, 0, 0)), 0)
        If Marketing1 = "1" Then
            FleetCHK.Checked = True
        Else
            FleetCHK.Checked = False
        End If


        Dim Preferences128 As Integer = If(IsNumeric(dms.Data("Marketing", 15, 1, 0)), CInt(dms.Data("Marketing", 15, 1, 0)), 0)
        ' Setting Checked raises DoNotCHK_CheckedChanged whenever the value changes, which is how
        ' the reason box and its label get shown on load.
        If Preferences128 = "1" Then
            DoNotCHK.Checked = True

        Else
            DoNotCHK.Checked = False

        End If
        dms.RefreshControls()

    End Sub
    Public Sub Cancel()
        Try
            ' This only sets the flag that OnClosing reads; nothing is saved or closed here.
            _Cancel = True
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerProfileMarketing.Cancel - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        Try
            ' The whole Marketing record, including the check box edits, is written back on every
            ' close unless Cancel was called first. Errors are logged and shown, and the form
            ' still closes.
            If Not _Cancel Then
                Call dms.CallProg("WIN.CUSTOMER.PROFILE.MARKETING.SET", dms.Record("Marketing"))
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerProfileMarketing.OnClosing - Error: " & ex.Message, Nothing)
            DmsMsgbox("The marketing profile could not be saved: " & ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    Private Sub FleetCHK_CheckedChanged(sender As Object, e As EventArgs) Handles FleetCHK.CheckedChanged
        If FleetCHK.Checked() = True Then
            dms.Data("Marketing", 14, 0, 0) = "1"
        Else
            dms.Data("Marketing", 14, 0, 0) = "0"
        End If
    End Sub

    Private Sub DoNotCHK_CheckedChanged(sender As Object, e As EventArgs) Handles DoNotCHK.CheckedChanged
        If DoNotCHK.Checked() = True Then
            dms.Data("Marketing", 15, 1, 0) = "1"
            ResonBox.Visible = True
            DmsLabel1.Visible = True
        Else
            dms.Data("Marketing", 15, 1, 0) = "0"
            ResonBox.Visible = False
            DmsLabel1.Visible = False
        End If
    End Sub

    Private Sub btnNavPortal_Click(sender As Object, e As EventArgs) Handles btnNavPortal.Click
        dms.CreateRecordOnly("Portal")
        dms.Data("Portal", 1, 0, 0) = _CustomerId
        ' The reply's field 2 carries the link that is copied below.
        dms.Record("Portal") = dms.CallProg("WIN.CUSTOMER.WEB.PORTAL.LINK", dms.Record("Portal"))

        Try
            ' Clipboard errors are ignored, and the confirmation still appears.
            System.Windows.Forms.Clipboard.SetText(dms.Data("Portal", 2, 0, 0))
        Catch ex As Exception
        End Try
        DmsMsgbox("URL Copied to clipboard!", MsgBoxStyle.Information, "Web Portal URL")
    End Sub
End Class
