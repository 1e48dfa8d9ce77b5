' Lets the user complete the MOT details of a jobcard record that is passed in and stored under
' "Jobcard" in dms, where every method reads and writes it. Load saves the original expiry and
' mileage before defaulting the expiry to a year ahead. DmsLookup1 changes switch between that
' saved expiry and the default. Confirm closes with OK only when all its checks pass, and the
' edited record is exposed through Jobcard.
Imports DorleVo
Public Class frmCompleteMot
    Sub New(Jobcard As PrideRel.DynamicArray)
        InitializeComponent()
        dms.CreateRecordOnly("Jobcard")
        dms.record("Jobcard") = Jobcard
    End Sub
    Dim MOTDate As String
    ''' <summary>
    ''' Captured at load so Confirm can reject any lower mileage and restore this value.
    ''' </summary>
    Private _originalMileage As Integer
    Private Sub frmCompleteMot_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            MOTDate = dms.data("Jobcard", 147) ''put original date in a var so that we can update it when expiry checkbox is changed
            dms.data("Jobcard", 147) = clsDmsData.Date + 365 'set default 365 from today
            _originalMileage = dms.data("Jobcard", 135)
        Catch ex As Exception
            WriteDiagnostics("frmCompleteMot_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property Jobcard As PrideRel.DynamicArray
        Get
            Return dms.record("Jobcard")
        End Get
    End Property
    Public ReadOnly Property InvoiceJob As Boolean
        Get
            ' Only an exact "1" gives True. Any other value, including empty, gives False.
            If (dms.data("Invoice", 1) = "1") Then
                Return True
            Else
                Return False
            End If

        End Get
    End Property

    Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnConfirm.Click
        Try
            ''some checking
            If _originalMileage > dms.data("Jobcard", 135) Then
                clsDmsData.DmsMsgbox("You cannot enter a mileage that is lower than the original mileage!", MsgBoxStyle.Exclamation, "Mot Details")
                dms.data("Jobcard", 135) = _originalMileage
                Return
            End If
            ' Set on every confirm that passes the mileage check, even when the mileage is
            ' unchanged.
            dms.data("Jobcard", 135, 2) = "1" 'sets flag to tell program mileage has changed so updated in stock record.

            ' An expiry date is only required when field 146 is "1".
            If dms.data("Jobcard", 146) = "1" And dms.data("Jobcard", 147) = "" Then
                clsDmsData.DmsMsgbox("Must have expiry date entered!", MsgBoxStyle.Exclamation, "Mot Details")
                Return

            ElseIf dms.data("Jobcard", 148) = "" Then
                clsDmsData.DmsMsgbox("Must select MOT Tester!", MsgBoxStyle.Exclamation, "Mot Details")
                Return
            End If

        Catch ex As Exception
            WriteDiagnostics("btnConfirm_Click - Error: " & ex.Message, Nothing)
            ' On an exception the dialog stays open with no result set.
            Return
        End Try
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' Any value other than "0", including empty, re-applies today plus 365.
            If dms.data("Jobcard", 146) = "0" Then ''Change expiry date based on value entered above
                dms.data("Jobcard", 147) = MOTDate
            Else
                dms.datanumeric("Jobcard", 147) = clsDmsData.Date + 365
            End If
        Catch ex As Exception
            WriteDiagnostics("DmsLookup1_DmsChanged - Error: " & ex.Message, Nothing)

        End Try
    End Sub


End Class
