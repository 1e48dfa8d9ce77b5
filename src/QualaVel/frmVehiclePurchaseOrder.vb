''' <summary>
''' Collects a sub-contract purchase order for one stock number in an "Order" record that the
''' constructors create and partly prefill. On create, it checks that fields 1 to 4 are filled and
''' passes the whole record to the WIN.VEHICLES.SUB.CONTRACT.CREATE program. It then reads the
''' returned "Result" record to offer emailing or printing the new order. The form closes after any
''' call that gets past the check.
''' </summary>
Public Class frmVehiclePurchaseOrder
    Dim _StockNo As String
    Sub New(ByVal StockNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _StockNo = StockNo
        Me.Text = "Create Sub-Contract Purchase Order for Stock No " & _StockNo
        ' The record must exist before its fields are written; only field 1 is set here, so the
        ' create check fails until fields 2, 3 and 4 get values.
        dms.CreateRecordOnly("Order")
        dms.data("Order", 1) = _StockNo
    End Sub
    Sub New(ByVal StockNo As String, ByVal description As String, ByVal amount As String, ByVal type As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _StockNo = StockNo
        Me.Text = "Create Sub-Contract Purchase Order for Stock No " & _StockNo
        dms.CreateRecordOnly("Order")
        dms.data("Order", 1) = _StockNo
        dms.datamr2("Order", 3) = amount
        dms.data("Order", 4) = description
        ' CInt throws on a non-numeric type string, and with no Try here the exception reaches
        ' whoever constructs the form.
        dms.datanumeric("Order", 6) = CInt(type)
    End Sub


    Private Sub frmVehiclePurchaseOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehiclePurchaseOrder.btnCancel_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreateOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateOrder.Click
        Try

            ' Any one empty field exits before Close, leaving the form open for correction.
            If dms.data("Order", 1) = "" Or dms.data("Order", 2) = "" Or dms.data("Order", 3) = "" Or dms.data("Order", 4) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("All fields must be filled in", MsgBoxStyle.Exclamation, "Purchase Order")
                Exit Sub
            End If

            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.VEHICLES.SUB.CONTRACT.CREATE", dms.record("Order"))
            ' Result field 1 equal to 1 marks success, and field 2 is the order number shown in
            ' the prompts and passed to the email and print calls.
            If dms.data("Result", 1) = 1 Then
                'Created Successfully, Should we send it to us
                If dms.data("Result", 3) <> "" Then
                    If DorleVo.clsDmsData.DmsMsgbox("Email Purchase Order: " & dms.data("Result", 2) & "?", MsgBoxStyle.YesNo, "Purchase Order") = MsgBoxResult.Yes Then
                        Dim objFunction As New DmsObjects.Functions
                        'Email The Document Out

                        objFunction.EmailDocument("PURCHASEORDER", dms.data("Result", 2), dmsuser.BranchNo, dms.data("Result", 3), "Purchase Order " & dms.data("Result", 2), "")
                    Else
                        'Ask them if them want to print it
                        If DorleVo.clsDmsData.DmsMsgbox("Print Purchase Order: " & dms.data("Result", 2) & "?", MsgBoxStyle.YesNo, "Purchase Order") = MsgBoxResult.Yes Then
                            Dim objFunction As New DmsObjects.Functions
                            objFunction.GetDocument("PURCHASEORDER", dms.data("Result", 2))


                        End If
                    End If
                End If

            End If

            ' This runs even when field 1 of Result is not 1, so a failed create closes the form
            ' without a message.
            Me.Close()

        Catch ex As Exception
            ' An exception skips Close, so the form stays open after it is logged.
            WriteDiagnostics("QualaVel.frmVehiclePurchaseOrder.btnCreateOrder_Click - Error: " & ex.Message)
        End Try
    End Sub


End Class
