''' <summary>
''' Allocates a registration number to a stock vehicle by filling a "Reg" record and passing it to
''' the WIN.VEHICLES.ALLOCATE.REG program. The constructor qualifies the stock number with the
''' user's branch. Confirm fills fields 1–3, calls the program, and treats field 1 of the reply as a
''' status, closing only on "1".
''' </summary>
Public Class frmAllocateReg
    Inherits TalvoTia.frmDmsBase


    '''<exclude/>
    Private _stockNo As String

    Public Sub New(ByVal stockNo As String)
        InitializeComponent()
        _stockNo = stockNo
        ' A stock number without a dot gets "." and the branch appended, so "1234" becomes
        ' "1234.<BranchNo>".
        If _stockNo.IndexOf(".") = -1 Then
            _stockNo &= "." & dmsuser.BranchNo
        End If
        Me.dms.createrecord("Reg", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.DOT)
        Me.dms.set_data("Reg", 1, 0, 0, _stockNo)
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVel.frmAllocateReg.btnCancel_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnConfirm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        Try
            Me.dms.set_data("Reg", 2, 0, 0, Me.dms.get_data("Reg", 2, 0, 0).ToUpper)
            ' The reply overwrites field 1 with a status or error text, so it is reset here to
            ' keep a retry after a failure correct.
            Me.dms.set_data("Reg", 1, 0, 0, _stockNo)
            Me.dms.set_data("Reg", 3, 0, 0, dmsuser.BranchNo)
            If Me.dms.get_data("Reg", 2, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("No Reg No Allocated!", vbExclamation, "Allocate Reg No")
                Exit Sub
            End If
            Me.dms.set_record("Reg", Me.dms.CallProg("WIN.VEHICLES.ALLOCATE.REG", Me.dms.get_record("Reg")))
            If Me.dms.get_data("Reg", 1, 0, 0) <> "1" Then
                DorleVo.clsDmsData.DmsMsgbox("Error Allocating Reg" & vbCrLf & Me.dms.get_data("Reg", 1, 0, 0), vbExclamation, "Allocate Reg No")
                Exit Sub
            End If
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVel.frmAllocateReg.btnConfirm_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
