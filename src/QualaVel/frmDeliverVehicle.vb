Imports System.Windows.Forms
Public Class frmDeliverVehicle
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Stock number; after either constructor it always contains a ".", because a branch suffix is
    ''' added when one is missing.
    ''' </summary>
    Private _StockNo As String
    ''' <summary>
    ''' Customer id, set only by the two-argument constructor; with the one-argument constructor it
    ''' stays Nothing but is still written to Delivery field 8 on confirm.
    ''' </summary>
    Private _CustId As String

    Public Sub New(ByVal StockNo As String)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _StockNo = StockNo
        ' A stock number without a dot gets "." and the user's branch appended, so "1234" with
        ' branch "2" becomes "1234.2".
        If _StockNo.IndexOf(".") = -1 Then _StockNo = _StockNo & "." & dmsuser.BranchNo
        '
        dms.createrecord("Delivery", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.ForUpdate)
        ' Seeds Delivery fields 1 to 7 with defaults; Load later overwrites fields 3 and 4 with
        ' test results, and btnConfirm_Click reads fields 6 and 7.
        dms.set_data("Delivery", 1, 0, 0, _StockNo)
        dms.set_data("Delivery", 2, 0, 0, DorleVo.clsDmsData.Date)
        dms.set_data("Delivery", 3, 0, 0, DorleVo.clsDmsData.Date + 365)
        dms.set_data("Delivery", 4, 0, 0, "0")
        dms.set_data("Delivery", 5, 0, 0, "1")
        dms.set_data("Delivery", 6, 0, 0, "1")
        dms.set_data("Delivery", 7, 0, 0, "")


    End Sub

    ''' <summary>
    ''' Same setup as the one-argument constructor, plus the customer id that btnConfirm_Click sends
    ''' in field 8.
    ''' </summary>
    Public Sub New(ByVal StockNo As String, ByVal CustId As String)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _StockNo = StockNo
        _CustId = CustId
        If _StockNo.IndexOf(".") = -1 Then _StockNo = _StockNo & "." & dmsuser.BranchNo

        'Add any initialization after the InitializeComponent() call

        dms.createrecord("Delivery", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.ForUpdate)
        dms.set_data("Delivery", 1, 0, 0, _StockNo)
        dms.set_data("Delivery", 2, 0, 0, DorleVo.clsDmsData.Date)
        dms.set_data("Delivery", 3, 0, 0, DorleVo.clsDmsData.Date + 365)
        dms.set_data("Delivery", 4, 0, 0, "0")
        dms.set_data("Delivery", 5, 0, 0, "1")
        dms.set_data("Delivery", 6, 0, 0, "1")
        dms.set_data("Delivery", 7, 0, 0, "")
    End Sub

    Private Sub frmDeliverVehicle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.createrecord("Tests", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.ForUpdate)
            dms.set_data("Tests", 1, 0, 0, _StockNo)
            ' Sends the stock number to the delivery test program and replaces the Tests record
            ' with its reply.
            dms.set_record("Tests", dms.CallProg("WIN.VEHICLES.TEST.DELIVERY", dms.get_record("Tests")))
            ' A reply of "0" in field 1 means delivery is refused; the reason from field 2 is
            ' shown before closing.
            If dms.get_data("Tests", 1, 0, 0) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox("Cannot Deliver Vehicle" & vbNewLine & dms.get_data("Tests", 2, 0, 0), MsgBoxStyle.Information, "Deliver Vehicle")
                Me.Close()
            End If

            ' Takes field 4 from reply field 6 and field 3 from reply field 3, replacing the
            ' constructor defaults.
            dms.set_data("Delivery", 4, 0, 0, dms.get_datanumeric("Tests", 6, 0, 0))
            dms.set_data("Delivery", 3, 0, 0, dms.get_data("Tests", 3, 0, 0))

            ' When reply field 4 is "0", field 6 is forced to "1" and DmsLookup2 is disabled, so
            ' the delete prompt on confirm is not reached through a 0 there.
            If dms.get_data("Tests", 4, 0, 0) = "0" Then
                dms.set_data("Delivery", 6, 0, 0, "1")
                DmsLookup2.Enabled = False
            End If

            If dms.get_data("Tests", 5, 0, 0) = "0" Then
            End If


        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmDeliverVehicle.Load() - Error: " & ex.Message, Nothing)
            Me.Close()
        End Try
    End Sub


    Private Sub btnConfirm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        Try

            dms.set_data("Delivery", 8, 0, 0, _CustId)
            dms.set_data("Delivery", 10, 0, 0, dmsuser.BranchNo)
            dms.set_data("Delivery", 11, 0, 0, dmsuser.StaffNo)

            ' Only when field 6 is 0 is the user asked; answering No returns with the form still
            ' open and nothing sent.
            If dms.get_data("Delivery", 6, 0, 0) = 0 AndAlso DorleVo.clsDmsData.DmsMsgbox("All vehicles from this customer will be deleted. Do you want to continue?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return

            dms.CreateRecordOnly("answ")
            ' The program's reply lands in "answ"; any field 9 value other than "1" is shown to
            ' the user.
            dms.set_record("answ", dms.CallProg("WIN.VEHICLES.DELIVERY", dms.get_record("Delivery")))
            If dms.get_data("answ", 9, 0, 0) <> "1" Then
                'Vehicle already booked into the system. Marked as deleted.
                DorleVo.clsDmsData.DmsMsgbox("This vehicle is already in the system (" & dms.get_data("answ", 9, 0, 0) & "). It will be marked as deleted.")
            End If

            ' A delivery note is produced only when field 7 is 1; the constructor default is "".
            If dms.get_datanumeric("Delivery", 7, 0, 0) = 1 Then
                Dim ObjFunction As New DmsObjects.Functions()
                ObjFunction.GetDocument("DELIVERYNOTE", _StockNo, False, dmsuser.BranchNo, False, 5, 1, True)
            End If

            Me.Close()
        Catch ex As Exception
            ' On error the form stays open after logging.
            WriteDiagnostics("QualaVel.frmDeliverVehicle.btnConfirm_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' Closing here skips the delivery program entirely.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmDeliverVehicle.btnCancel_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
