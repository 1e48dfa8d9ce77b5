''' <summary>
''' Loads a vehicle purchase order by number when the form is built, then posts it when Post is
''' clicked. The constructor fills the "Data" record from WIN.VEHICLE.PURCHASE.ORDER.GET. The click
''' handler adds branch and staff numbers to that record and sends it to
''' WIN.VEHICLE.PURCHASE.ORDER.POST. A reply of "1" in field 1 offers to print the goods-in note
''' numbered in field 2, then closes the form.
''' </summary>
Public Class frmVehiclePurchaseOrderPost
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal PoNo As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Data")
        dms.set_data("Data", 1, 0, 0, PoNo)
        ' The GET reply replaces the record that held only the number, so later checks of field 1
        ' see what GET returned.
        dms.set_record("Data", dms.CallProg("WIN.VEHICLE.PURCHASE.ORDER.GET", dms.get_record("Data")))

    End Sub
    Private Sub frmVehiclePurchaseOrderPost_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnPost_Click(sender As Object, e As EventArgs) Handles btnPost.Click
        Try
            ' Posting stops silently, with no message, when fields 2 and 3 are both empty or field
            ' 1 is empty.
            If dms.get_data("Data", 2, 0, 0) = "" And dms.get_data("Data", 3, 0, 0) = "" Then Exit Sub
            If dms.get_data("Data", 1, 0, 0) = "" Then Exit Sub

            dms.CreateRecordOnly("Result")
            dms.set_data("Data", 9, 0, 0, CStr(dmsuser.BranchNo))
            dms.set_data("Data", 6, 0, 0, dmsuser.StaffNo)
            dms.set_record("Result", dms.CallProg("WIN.VEHICLE.PURCHASE.ORDER.POST", dms.get_record("Data")))

            If dms.get_data("Result", 1, 0, 0) = "1" Then
                If DorleVo.clsDmsData.DmsMsgbox("Print Goods In Note No : " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.YesNo, "Purchase Order Post") = MsgBoxResult.Yes Then
                    Dim objFunctions As New DmsObjects.Functions

                    objFunctions.GetDocument("GOODSIN", dms.get_data("Result", 2, 0, 0), False, CStr(dmsuser.BranchNo), False, 5, 1, True)
                End If
                Me.Close()
            Else
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.get_data("Data", 2, 0, 0), MsgBoxStyle.Exclamation, "Purchase Order Post")
            End If
        Catch ex As Exception
            ' Exceptions are only logged, so the form stays open and the user sees nothing.
            WriteDiagnostics("QualaVel.Reports.frmVehiclePurchaseOrderPost.btnPost_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub
End Class
