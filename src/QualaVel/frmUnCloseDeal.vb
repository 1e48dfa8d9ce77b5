' Lets a user reopen a closed deal for a stock number, using the shared dms "Data" and "Record"
' records across the constructor and event handlers. The constructor sends the stock and staff
' numbers to a test program and keeps its reply in "Record". Load and Activated use that reply to
' lock or unlock the date, show errors and set the default date. The close button checks the
' chosen date, calls the reopen program and logs the outcome through "BackPostingLog".
Imports DorleVo.clsDmsData
Imports System.ComponentModel

Friend Class frmUnCloseDeal
    Inherits TalvoTia.frmDmsBase
#Region " START UP "
    ''' <summary>
    ''' Copied from field 4 of the test reply when the form is built.
    ''' </summary>
    Private _InvoiceDate As String
    ''' <summary>
    ''' Stays False until the first Activated has copied the default date into Data field 2.
    ''' </summary>
    Private _DateDefaulted As Boolean

    ' ** Description	: Unclose a customer deal
    Public Sub New(ByVal StockNo As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' ** Value the date
        dms.CreateRecord("Data", "PARAMETERS", "JUNK")
        ' "Data" is the parameter record: field 1 stock number, field 2 date (filled later in
        ' Activated) and field 3 staff number.
        dms.CreateRecord("Record", "PARAMETERS", "JUNK")
        dms.Data("Data", 1) = StockNo
        dms.Data("Data", 3) = TalvoTia.frmDmsBase.dmsuser.StaffNo

        ' The reply's field 1 ("0" means errors), 2 (error text), 4 (default date), 5 (earliest
        ' reopen date) and 6 (override keyword) are read by the handlers below.
        dms.Record("Record") = dms.CallProg("WIN.VEHICLES.TEST.OPEN.DEAL", dms.Record("Data"))

        _InvoiceDate = dms.Data("Record", 4)
    End Sub
#End Region

#Region " BUTTONS "
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' ** Close the form
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmUnCloseDeal.btnCancel_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' ** Check the date
            If dms.DataNumeric("Data", 2) < dms.DataNumeric("Record", 5) Then
                ' Both dates compare as numbers, so with a chosen value of 45000 and an earliest
                ' value of 45010 the reopen is refused.
                Call DmsMsgbox("Error: Earliest Reopen date is " & dms.DataDate("Record", 5), MsgBoxStyle.Exclamation, "Invalid Close Date")
                Exit Sub
            End If

            ' ** Check the date
            If dms.DataNumeric("Data", 2) > DorleVo.clsDmsData.Date() And TalvoTia.frmDmsBase.dmsuser.StaffNo <> "1" Then
                Call DmsMsgbox("Error: Date cannot be in the future!", MsgBoxStyle.Exclamation, "Invalid Date")
                Exit Sub
            End If

            ' ** Run reopen deal proc
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            dms.CreateRecord("temp", "PARAMETERS", "JUNK")
            ' The reopen program gets the same "Data" record that was checked above. Its reply
            ' field 1 is "1" on success, and field 2 holds the reason when it fails.
            dms.Record("temp") = dms.CallProg("WIN.VEHICLES.OPEN.DEAL", dms.Record("Data"))

            If dms.Data("temp", 1) <> "1" Then
                ' ** Error ReOpenning Deal
                Me.Show()
                DmsMsgbox("Error: Deal not reopened - " & dms.Data("temp", 2))
                ' Field 4 of the log record holds "Yes" or "No - " followed by the failure reason,
                ' and it is logged whatever the result.
                dms.Data("BackPostingLog", 4) = "No - " & dms.Data("temp", 2)
            Else
                ' ** Deal Reopened
                Call DmsMsgbox("Deal Reopened Ok", MsgBoxStyle.Information, "Deal Closed")
                dms.Data("BackPostingLog", 4) = "Yes"
            End If
            Me.Cursor = System.Windows.Forms.Cursors.Default
            dms.CallProg("LOG.BACKPOSTING.CODE", dms.Record("BackPostingLog"))
            Me.Close()
        Catch ex As Exception
            ' The cursor is reset here because an exception skips the normal reset.
            Me.Cursor = System.Windows.Forms.Cursors.Default
            WriteDiagnostics("QualaVel.frmUnCloseDeal.btnClose_Click - Error: " & ex.Message)
            DmsMsgbox("Error: Deal reopen could not be confirmed - " & ex.Message)
        End Try
    End Sub

    Private Sub btnAllowOverride_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllowOverride.Click
        Try
            ' ** Ask for the override keyword
            If dms.Data("Record", 6) = dms.InputBox("Keyword", "Keyword to Allow Date Override") Then
                btnAllowOverride.Visible = False
                txtDate.Enabled = True
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmUnCloseDeal.btnAllowOverride_Click - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region " FORM EVENTS "

    Private Sub frmCloseDeal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' An empty keyword means no override is needed, so the date can be edited at once.
            If dms.Data("Record", 6) = "" Then
                txtDate.Enabled = True
                btnAllowOverride.Visible = False
            Else
                txtDate.Enabled = False
                btnAllowOverride.Visible = True
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmUnCloseDeal.frmCloseDeal_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmUnCloseDeal_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Try
            ' ** Test if there are errors 
            If dms.Data("Record", 1) = "0" Then
                ' The error text is split by Chr(254), and each piece is shown on its own line.
                DmsMsgbox("Cannot Unclose Deal!! Errors:" & vbCrLf & dms.Data("Record", 2).Replace(Chr(254), ControlChars.Cr), MsgBoxStyle.Exclamation, "Close Deal")
                ' ** Close the form
                Me.Close()
            End If
            ' Activated fires each time the form regains focus, so the date box (Data 2) is set
            ' to the date returned by the test call only the first time.
            If Not _DateDefaulted Then
                dms.Data("Data", 2) = dms.Data("Record", 4)
                _DateDefaulted = True
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmUnCloseDeal.frmUnCloseDeal_Activated - Error: " & ex.Message)
        End Try
    End Sub

#End Region

End Class
