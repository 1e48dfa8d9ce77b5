' Dialog form holding one holiday line (description, payable amount, pay type) as fields 1 to 3 of
' a "HolidayLine" record in dms. The fields come from the constructor arguments or the properties.
' The buttons only set the dialog result and close the form, so callers check for OK before
' reading the properties back.
Imports DorleVo.DmsButton
Imports DorleVo.DmsCheckBox
Imports DorleVo.DmsTextBox
Imports DorleVo.DmsLabel
Imports DorleVo
Imports TalvoTia
Imports DmsObjects

Public Class frmHolidayLine

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("HolidayLine")
    End Sub

    Sub New(ByVal Description As String, ByVal payable As String, ByVal paytype As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("HolidayLine")
        dms.data("HolidayLine", 1) = Description
        ' CLng rounds numeric text to even, so "12.5" stores 12, and it throws on non-numeric
        ' text. Nothing here catches that, so the exception reaches the caller.
        dms.datanumeric("HolidayLine", 2) = CLng(payable)
        dms.data("HolidayLine", 3) = paytype
    End Sub


    Private Sub frmHolidayLine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub


    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' The error is only logged, not rethrown, so a failed close leaves the form open.
            WriteDiagnostics("frmHolidayLine.vb_btnSave_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmHolidayLine.vb_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public Property Description() As String
        Get
            Return dms.data("HolidayLine", 1)
        End Get
        Set(ByVal Value As String)
            dms.data("HolidayLine", 1) = Value
        End Set
    End Property
    Public Property Payable() As String
        Get
            Return dms.data("HolidayLine", 2)
        End Get
        Set(ByVal Value As String)
            dms.data("HolidayLine", 2) = Value
        End Set
    End Property
    Public Property PayType() As String
        Get
            Return dms.data("HolidayLine", 3)
        End Get
        Set(ByVal Value As String)
            dms.data("HolidayLine", 3) = Value
        End Set
    End Property
End Class
