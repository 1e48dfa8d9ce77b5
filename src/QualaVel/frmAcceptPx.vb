''' <summary>
''' Builds an "Accept" parameter record from the given vehicle record and PxNo, then on confirm
''' passes it to the WIN.VEHICLES.ACCEPT.PX program and reads back a "Result" record. A result field
''' 1 of "0" shows field 2 as an error and keeps the form open. Any other value closes the form.
''' </summary>
Public Class frmAcceptPx
#Region "Declarations"
    Dim _PxNo As Integer
#End Region
#Region "New"
    Sub New(ByVal Vehicle As PrideRel.DynamicArray, ByVal PxNo As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ' Create Parameter Record And Setup Default Values
        dms.CreateRecordOnly("Vehicle")
        dms.record("Vehicle") = Vehicle
        _PxNo = PxNo
        txt1.Vmc = _PxNo
        txt2.Vmc = _PxNo
        txt3.Vmc = _PxNo
        dms.CreateRecordOnly("Accept")
        ' Field 1 joins the vehicle's field 80 value at position _PxNo to the user's branch
        ' number, with a dot between them.
        dms.data("Accept", 1, 0, 0) = dms.data("Vehicle", 80, _PxNo, 0) & "." & TalvoTia.frmDmsBase.dmsuser.BranchNo
        dms.data("Accept", 2, 0, 0) = DorleVo.clsDmsData.Date
        dms.Datanumeric("Accept", 3, 0, 0) = 0
        dms.Data("Accept", 4, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
    End Sub
#End Region
#Region "Click Routines"
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnConfirm_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnConfirm.Click
        Try
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.VEHICLES.ACCEPT.PX", dms.Record("Accept"))
            If dms.Data("Result", 1, 0, 0) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox("Error : " & dms.Data("Result", 2, 0, 0), MsgBoxStyle.OkOnly, Nothing)
            Else
                Me.Close()
            End If
        Catch ex As Exception
            ' The exception is only logged, so the form stays open with no message to the user.
            WriteDiagnostics("QualaVel.frmAcceptPx.btnConfirm_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region
End Class
