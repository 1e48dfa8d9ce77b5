''' <summary>
''' Edits one line of the hire-rate extras record for a plan and the user's branch, binding six
''' fields to that line and writing the record back on Close.
''' </summary>
Public Class frmHireExtraMaintenance
    Sub New(ByVal plan As String, ByVal LineNo As Integer)
        MyBase.New()
        InitializeComponent()
        dms.createrecord("Extra", "PROFILE.TABLES", "HIRE.RATES.EXTRAS." & plan & "." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.ReadRecord)
        If LineNo = 0 Then
            LineNo = dms.Dcount("Extra", 1, 0) + 1
        End If
        ' All six controls must share this Vmc so they edit the same line.
        txtDescription.Vmc = LineNo
        txtAllowDiscount.Vmc = LineNo
        txtCharge.Vmc = LineNo
        txtPerDay.Vmc = LineNo
        txtRateCode.Vmc = LineNo
        txtVatRate.Vmc = LineNo
    End Sub

    Private Sub frmHireExtraMaintenance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        dms.WriteRecord("Extra")
        Me.Close()
    End Sub
End Class
