' Shows one parts line of a job for editing, checks its price and discount, and then either writes
' it back or closes with a credit request. The constructors fetch the line into the "Part" record
' by job and line number. Load then fetches that part's details into "PartDetail", whose field 16
' is the lowest price allowed. Price and discount edits recompute each other and re-check both
' that floor and the signed-in staff member's discount limit before Update sends "Part" back.
' Callers read CreditClicked and PartsPrice after the form closes.
Imports DorleVo.clsDmsData 'DmsMsgbox
Public Class frmJobPartsLine
    Inherits TalvoTia.frmDmsBase

    Private _CreditClicked As Boolean

    Public Sub New(ByVal JobNo As String, ByVal PartsLineNo As String)
        InitializeComponent()
        dms.createRecordOnly("tmp")
        dms.data("tmp", 1) = JobNo
        dms.data("tmp", 2) = PartsLineNo
        dms.createRecordOnly("Part")
        dms.record("Part") = dms.callProg("WIN.WORKS.PARTS.JOB.LINE", dms.record("tmp"))
    End Sub

    Public Sub New(ByVal JobNo As String, ByVal PartsLineNo As String, ByVal CreditReqd As Boolean)
        InitializeComponent()
        dms.createRecordOnly("tmp")
        dms.data("tmp", 1) = JobNo
        dms.data("tmp", 2) = PartsLineNo
        dms.createRecordOnly("Part")
        dms.record("Part") = dms.callProg("WIN.WORKS.PARTS.JOB.LINE", dms.record("tmp"))
        ' Only this overload sets the Credit button's visibility; the other leaves the designer
        ' default.
        btnCredit.Visible = CreditReqd
    End Sub

    Private Sub frmJobPartsLine_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Runs after a constructor, so "tmp" is rebuilt here and its job and line keys are
        ' overwritten; "Part" must already be loaded.
        dms.createRecordOnly("tmp")
        dms.createRecordOnly("PartDetail")
        dms.data("tmp", 1) = dms.data("Part", 1)
        dms.data("tmp", 2) = ""
        dms.data("tmp", 3) = CStr(dmsuser.BranchNo)
        dms.data("tmp", 4) = dmsuser.StaffNo
        dms.data("tmp", 5) = "1"
        dms.record("PartDetail") = dms.callProg("WIN.PARTS.DETAILS", dms.record("tmp"))

        ' Lines whose field 2 starts with either prefix can never be credited from this form.
        If dms.data("Part", 2).StartsWith("E/U") Or dms.data("Part", 2).StartsWith("O-U-R") Then
            btnCredit.Enabled = False
        End If
        ' Keeps the starting text so DmsTextBox4_DmsUpdated can tell a real edit from a redisplay.
        _RetailPrice = DmsTextBox4.Text
    End Sub

    Private Sub DmsTextBox5_DmsUpdated() Handles DmsTextBox5.DmsUpdated
        Try
            ' CheckPrice runs first so its re-enable of Update cannot undo the staff-limit disable
            ' below.
            Call checkprice()
            ' Discount in hundredths of a percent from fields 4 and 5, truncated to a whole
            ' percent: 40 against 50 gives Int(80) = 80, then (100 - 80) * 100 = 2000, which is
            ' 20%.
            dms.datanumeric("Disc", 1) = (100 - Int(dms.datanumeric("Part", 5) * 100 / dms.datanumeric("Part", 4))) * 100
            Dim _staff_parts_disc As String = StaffPartsDiscountLimit()
            ' A negative limit skips the check.
            If _staff_parts_disc >= 0 AndAlso CInt(dms.data("disc", 1)) > _staff_parts_disc Then
                DmsMsgbox("Staff record is setup to only give discount less than what was entered")
                btnUpdate.Enabled = False
            End If
        Catch ex As Exception
            WriteDiagnostics("frmJobPartsLine.vb_DmsTextBox5_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The signed-in user's parts discount limit, in hundredths of a percent; a negative limit sets
    ''' none.
    ''' </summary>
    Private Function StaffPartsDiscountLimit() As String
        dms.createrecordonly("discin")
        dms.createrecordonly("discout")
        dms.data("discin", 1) = dmsuser.StaffNo
        dms.record("discout") = dms.callprog("WIN.GET.STAFF.PARTS.DISC", dms.record("discin"))
        Return dms.data("discout", 1)
    End Function

    Private Sub CheckPrice()
        Try
            ' Enables Update only while field 5 is at or above the detail floor, so each price or
            ' discount edit re-decides the button.
            If dms.datanumeric("Part", 5) < dms.datanumeric("PartDetail", 16) Then
                DmsMsgbox("Maximum Discount Exceeded!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Overriode Parts Price")
                btnUpdate.Enabled = False
            Else
                btnUpdate.Enabled = True
            End If
        Catch ex As Exception
            WriteDiagnostics("frmJobPartsLine.vb_CheckPrice - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTextBox6_DmsUpdated() Handles DmsTextBox6.DmsUpdated
        Try
            ' Inverse of the discount formula: 50 * (10000 - 2000) / 10000 = 40.
            dms.datanumeric("Part", 5) = dms.datanumeric("Part", 4) * (10000 - dms.datanumeric("Disc", 1)) / 10000
            CheckPrice()
        Catch ex As Exception
            WriteDiagnostics("frmJobPartsLine.vb_DmsTextBox6_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            ' Re-checks the floor, because Update may have been enabled by a later edit.
            If dms.datanumeric("Part", 5) < dms.datanumeric("PartDetail", 16) Then
                DmsMsgbox("Maximum Discount Exceeded!")
            Else
                dms.callProg("WIN.WORKS.PARTS.JOB.LINE.UPDATE", dms.record("Part"))
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmJobPartsLine.vb_btnUpdate_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Public Property CreditClicked As Boolean
        Get
            Return _CreditClicked
        End Get
        Set(ByVal value As Boolean)
            _CreditClicked = value
            btnCredit.Visible = value
        End Set
    End Property

    Private Sub btnCredit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCredit.Click
        ' When this privilege check returns True the credit is refused and the form stays open.
        ' Otherwise the flag is set and the form closes for the caller to act on.
        If dmsuser.HasPrivilege("13205") Then
            DmsMsgbox(String.Format("Unable to add negative part qty to job, {0} is not allowed to credit parts on a job!", dmsuser.StaffName), MsgBoxStyle.Exclamation, "Part Credit Not Allowed")
        Else
            _CreditClicked = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Exposes field 5, which the discount handlers rewrite, so a caller gets the edited price
    ''' after the form closes.
    ''' </summary>
    Public Property PartsPrice As String
        Get
            Return dms.datamr2("Part", 5)
        End Get
        Set(ByVal value As String)
            dms.datamr2("Part", 5) = value
        End Set
    End Property

    Private _RetailPrice As String
    Private Sub DmsTextBox4_DmsUpdated() Handles DmsTextBox4.DmsUpdated
        If DmsTextBox4.Text <> _RetailPrice Then
            ' Field 9 is set to "1" once the text differs from the value loaded; it is never reset
            ' to another value here.
            dms.data("Part", 9) = "1"
        End If
    End Sub

    Private Sub DmsTextBox6_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox6.Validating
        Try
            Dim _staff_parts_disc As String = StaffPartsDiscountLimit()
            Dim _parts_disc As Integer = CInt(dms.data("disc", 1))
            ' As in DmsTextBox5_DmsUpdated, a negative limit means no limit.
            If _staff_parts_disc < 0 Then Exit Sub
            If _parts_disc > _staff_parts_disc Then
                Try
                    If _parts_disc > _staff_parts_disc Then
                        ' The limit is shown as a percent: 1500 becomes 15%.
                        DmsMsgbox("Staff record is setup to only give discount of up to " & CStr(Convert.ToDouble(_staff_parts_disc) / 100) & "%", MsgBoxStyle.Exclamation, "Discount")
                    End If
                    e.Cancel = True
                Catch ex As Exception
                    ' If the detailed message throws, a plainer one is shown and focus is still
                    ' held.
                    If _parts_disc > _staff_parts_disc Then
                        DmsMsgbox("Staff record is setup to only give discount less than what was entered")
                    End If
                    e.Cancel = True
                End Try
            End If
        Catch ex As Exception
            WriteDiagnostics("frmJobPartsLine.vb_DmsTextBox6_Validating - Error: " & ex.Message)
        End Try
    End Sub
End Class
