''' <summary>
''' Shows one parts transfer, named by the reference given to the constructor, and lets the user
''' cancel, authorise or complete it. The constructor fetches the transfer into the shared
''' "Transfer" record, which the Load handler then uses to fill the grid and set the buttons. Each
''' action handler asks for confirmation, sends the reference and the user's staff number in the
''' "tmp" record to a server program, and puts the reply in "Result". The form closes afterwards
''' whether the user answered Yes or No.
''' </summary>
Public Class frmPartsTransferView
    Private _Ref As String
    Public Sub New(ByVal Ref As String)
        MyBase.New()

        InitializeComponent()

        ' The reference is kept because every action handler rebuilds "tmp" from it.
        _Ref = Ref

        ' The detail lookup has to run here, before Load, because populateParts and checkButtons
        ' only read "Transfer" and never fetch it themselves.
        dms.CreateRecordOnly("tmp")
        dms.CreateRecordOnly("Transfer")
        dms.data("tmp", 1, 0, 0) = _Ref
        dms.record("Transfer") = dms.CallProg("WIN.PARTS.TRANSFER.DETAIL", dms.record("tmp"))
    End Sub

    Private Sub frmPartsTransferView_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        populateParts()
        checkButtons()

    End Sub
    Private Sub populateParts()
        Try
            With tblParts
                .ClearTable()
                .Cols = 4
                .ColHeaderDesc(1) = "Part No"
                .ColWidth(1) = 200
                .ColHeaderDesc(2) = "Description"
                .ColWidth(2) = 200
                .ColHeaderDesc(3) = "Qty"
                .ColWidth(3) = 50
                .ColJustification(3) = HorizontalAlignment.Right
                .ColHeaderDesc(4) = "Retail"
                .ColWidth(4) = 80
                .ColJustification(4) = HorizontalAlignment.Right
                ' The number of values in field 8 sets the row count, so a transfer with no lines
                ' leaves only the four column headers.
                Dim recs As Integer = dms.Dcount("Transfer", 8, 0)

                Dim x As Integer = 1
                Do While x <= recs

                    ' Fields 8 to 11 are read as parallel lists at the same position x. For
                    ' example, x = 2 takes the second part number, description, quantity and
                    ' retail value. Retail is read through datamr2, not data.
                    .AddRow(New String() {dms.data("Transfer", 8, x, 0), dms.data("Transfer", 9, x, 0), dms.data("Transfer", 10, x, 0), dms.datamr2("Transfer", 11, x, 0)}, False, False)
                    x = x + 1
                Loop
            End With
        Catch ex As Exception
            ' An error stops the loop, so the grid may hold only the rows added before it. The
            ' error is only logged.
            WriteDiagnostics("frmPartsTransferView_populateParts - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub checkButtons()
        Try
            ' Field 6 matched to the user's branch picks the button set, and an empty field 5
            ' picks the rest. If field 6 equals the branch and field 5 has a value, Cancel and
            ' Transfer are on and Authorise is off. If field 6 is another branch or empty and
            ' field 5 is empty, only Authorise is on. btnClose is never changed.
            If dms.data("Transfer", 6, 0, 0) <> "" Then
                If dms.data("Transfer", 6, 0, 0) = dmsuser.BranchNo Then
                    btnCancel.Enabled = True
                    btnAuthorise.Enabled = False
                    If dms.data("Transfer", 5, 0, 0) = "" Then
                        btnTransfer.Enabled = False
                    Else
                        btnTransfer.Enabled = True
                    End If

                Else

                    btnTransfer.Enabled = False
                    btnCancel.Enabled = False
                    If dms.data("Transfer", 5, 0, 0) = "" Then
                        btnAuthorise.Enabled = True

                    Else
                        btnAuthorise.Enabled = False
                    End If

                End If

            Else
                btnTransfer.Enabled = False
                btnCancel.Enabled = False
                If dms.data("Transfer", 5, 0, 0) = "" Then
                    btnAuthorise.Enabled = True

                Else
                    btnAuthorise.Enabled = False
                End If

            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartsTransferView_checkButtons - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnClose_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
    Private Sub btnCancel_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel.ItemClick
        Try
            ' Answering No skips the server call but still reaches Me.Close. The reply in "Result"
            ' is not checked here.
            If DorleVo.clsDmsData.DmsMsgbox("Cancel Transfer Request", MsgBoxStyle.YesNo, "Cancel Transfer") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1, 0, 0) = _Ref
                dms.data("tmp", 2, 0, 0) = dmsuser.StaffNo
                dms.CreateRecordOnly("Result")
                dms.record("Result") = dms.CallProg("WIN.PARTS.TRANSFER.CANCEL.REQUEST", dms.record("tmp"))
            End If
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmPartsTransferView_btnCancel_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAuthorise_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuthorise.ItemClick
        Try
            If DorleVo.clsDmsData.DmsMsgbox("Authorise Request", MsgBoxStyle.YesNo, "Authorise") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1, 0, 0) = _Ref
                dms.data("tmp", 2, 0, 0) = dmsuser.StaffNo
                dms.CreateRecordOnly("Result")
                dms.record("Result") = dms.CallProg("WIN.PARTS.TRANSFER.AUTHORISE.REQUEST", dms.record("tmp"))
                ' The grid and buttons are rebuilt from the "Transfer" record already in memory,
                ' and the form then closes at Me.Close.
                Call populateParts()
                Call checkButtons()
                DorleVo.clsDmsData.DmsMsgbox("Authorise complete.", MsgBoxStyle.OkOnly, "Authorise")
            End If
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPartsTransferView_btnAuthorise_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnTransfer_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransfer.ItemClick
        Try
            If DorleVo.clsDmsData.DmsMsgbox("Complete Transfer", MsgBoxStyle.YesNo, "Complete") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1, 0, 0) = _Ref
                dms.data("tmp", 2, 0, 0) = dmsuser.StaffNo
                dms.CreateRecordOnly("Result")
                dms.record("Result") = dms.CallProg("WIN.PARTS.TRANSFER.COMPLETE", dms.record("tmp"))
                'do sales invoice
                If dms.data("Result", 1, 0, 0) = "1" Then
                    Dim frminv As New DmsObjects.Functions()
                    frminv.GetDocument("INVOICE", dms.data("Result", 2, 0, 0), True, CStr(dmsuser.BranchNo), False, 5, 1, True)
                End If

            End If
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmPartsTransferView_btnTransfer_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
