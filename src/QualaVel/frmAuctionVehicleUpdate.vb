' Loads an auction vehicle's details from a back-end program and lets the user save, invoice,
' remove or reprint it. The constructor stores the stock number and auction reference, and Load
' sends both to WIN.AUCTION.VEHICLE.DETAILS. The reply fills the "Vehicle" record, and the
' visibility checks and button handlers all read it. Save and Invoice send the whole Vehicle
' record to their own programs. Remove sends only the stock number. Each of these three actions
' puts the reply into a "Result" record and closes the form.
Imports Navigator.Core.Common
Imports DorleVo

Public Class frmAuctionVehicleUpdate
    Inherits TalvoTia.frmDmsBase
    Private _StockNo As String
    Private _AuctionRef As String
    ''' <summary>
    ''' Both keys are stored here and only read later by Load, Remove and Reprint, so they must be
    ''' set before the form is shown.
    ''' </summary>
    Public Sub New(StockNo As String, AuctionRef As String)
        MyBase.New()
        InitializeComponent()
        _StockNo = StockNo
        _AuctionRef = AuctionRef
        dms.NoEvents = False
        dms.RefreshControls()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' An empty field 5 stops the save before any Result record is created or any program
            ' is called.
            If dms.data("Vehicle", 5) = "" Then
                clsDmsData.DmsMsgbox("Reserve must be entered!", MsgBoxStyle.Exclamation, "Auction Vehicle Update")
                Exit Sub
            End If
            dms.CreateRecordOnly("Result")
            ' The reply replaces Result. The form then closes whether or not field 2 of the reply
            ' is empty, so the message only adds confirmation.
            dms.record("Result") = dms.CallProg("WIN.AUCTION.VEHICLE.UPDATE", dms.record("Vehicle"))
            If dms.data("Result", 2) <> "" Then
                clsDmsData.DmsMsgbox("Vehicle added!", MsgBoxStyle.OkOnly)
            End If
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionVehicleUpdate_btnSave_ItemClick. Error :" & ex.Message)
        End Try
    End Sub

    Private Sub btnInvoice_Click(sender As Object, e As EventArgs) Handles btnInvoice.Click
        Try
            If dms.data("Vehicle", 15) = "" Then
                clsDmsData.DmsMsgbox("Sale Price must be entered!", MsgBoxStyle.Exclamation, "Auction Vehicle Update")
                Exit Sub
            End If
            dms.CreateRecordOnly("Result")
            ' The current staff number is written into field 16 of Vehicle before the call, so the
            ' invoice program receives it with the rest of the record.
            dms.data("Vehicle", 16) = dmsuser.StaffNo
            dms.record("Result") = dms.CallProg("WIN.AUCTION.VEHICLE.INVOICE", dms.record("Vehicle"))
            If Not dms.data("Result", 2).IsNullOrEmpty Then
                btnInvoice.Enabled = False
            End If
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionVehicleUpdate_btnInvoice_Click. Error :" & ex.Message)
        End Try
    End Sub

    Private Async Sub frmAuctionVehicleUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.NoEvents = False
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = _StockNo
        dms.data("tmp", 2) = _AuctionRef
        dms.CreateRecordOnly("Vehicle")
        ' Every later check in Load reads fields of this reply, so this call has to come first.
        dms.record("Vehicle") = dms.CallProg("WIN.AUCTION.VEHICLE.DETAILS", dms.record("tmp"))
        'Controls fields based on the state of vehicle (SOLD etc)
        If dms.data("Vehicle", 13) = 1 Then
            btnRemove.Visible = False
            btnRemove.Enabled = False
            btnInvoice.Enabled = False
        End If
        ' A non-empty field 7 shows the sale group, and an empty one shows the standard-text
        ' group, so exactly one of the two is visible.
        If Not dms.data("Vehicle", 7) = "" Then
            grpSale.Visible = True
            grpStandardText.Visible = False
        Else
            grpSale.Visible = False
            grpStandardText.Visible = True
        End If
        Try
            populateDescriptions()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionVehicleUpdate_Load. Error :" & ex.Message)
        End Try
        If Not dms.data("Vehicle", 14) = "" Then
            ' This call is awaited, so the loop below sees the filled rows. If field 14 is empty,
            ' the list is not filled and the loop finds no match.
            Await rptAuctionList.PopulateCallAsync("WIN.AUCTION.LIST.POPULATE", dms.record("Vehicle"), False)

        End If
        If Not dms.data("Vehicle", 12) = "" Then

            ' Each row whose column 0 equals field 12 copies its column 1 into Auction field 1. If
            ' several rows match, the last one wins. If none match, Auction is left unchanged.
            For i = 0 To rptAuctionList.DataRowCount - 1
                If rptAuctionList(i, 0) = dms.data("Vehicle", 12) Then
                    dms.data("Auction", 1) = rptAuctionList(i, 1)

                End If
            Next

        End If




    End Sub

    Private Sub DmsTextBox7_DmsUpdated()

    End Sub

    Private Sub populateDescriptions()

        Try
            ' The table is rebuilt with a single column, and then one row is added per value in
            ' field 1 of Description. A count of zero leaves only the header.
            dms.createrecord("Description", "PARAMETERS", "AUCTION.PRESET.TEXT")
            With tblStandardText

                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 500
                .resizeTable()

                For i = 1 To dms.Dcount("Description", 1)

                    .AddRow({dms.data("Description", 1, i)}, False, False)

                Next

            End With


        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionUpdate_populateDescriptions. Error :" & ex.Message)
        End Try
    End Sub

    Private Sub tblStandardText_RowSelected(RowNo As Integer) Handles tblStandardText.RowSelected
        Try

            ' The selected text is appended after the last subvalue of field 8, value 1. For
            ' example, with 2 subvalues present it is written to position 3.
            dms.data("Vehicle", 8, 1, dms.Dcount("Vehicle", 8, 1) + 1) = tblStandardText.data(RowNo, 1)

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionVehicleUpdate_tblStandardText_RowSelected. Error :" & ex.Message)
        End Try
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Try
            ' Only a Yes answer calls the remove program and closes the form. Any other answer
            ' leaves everything as it was.
            If clsDmsData.DmsMsgbox("Remove Vehicle from Auction?", MsgBoxStyle.YesNo, "Auction") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1) = _StockNo
                dms.CreateRecordOnly("Result")
                dms.record("Result") = dms.CallProg("WIN.AUCTION.REMOVE.VEHICLE", dms.record("tmp"))
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionUpdate_btnRemove_Click. Error :" & ex.Message)
        End Try
    End Sub

    Private Sub btnReprint_Click(sender As Object, e As EventArgs) Handles btnReprint.Click
        Try
            Dim frm As New DmsObjects.Functions
            ' The document is looked up by the stored stock number and the user's branch number,
            ' converted to a string.
            frm.GetDocument("AUCTION", _StockNo, False, CStr(dmsuser.BranchNo), False, 5, 1, True)

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionUpdate_btnReprint_Click. Error :" & ex.Message)
        End Try
    End Sub

    Private Sub DmsLookup3_DmsChanged() Handles DmsLookup3.DmsChanged
        ' This call is not awaited, so the handler returns before the list is filled.
        rptAuctionList.PopulateCallAsync("WIN.AUCTION.LIST.POPULATE", dms.record("Vehicle"), False)

    End Sub

    Private Sub rptAuctionList_RowSelected2(rowNo As Integer) Handles rptAuctionList.RowSelected2
        ' This applies the same column mapping as the matching loop in Load: column 0 goes to
        ' Vehicle field 12 and column 1 to Auction field 1.
        dms.data("Vehicle", 12) = rptAuctionList.Item(rowNo, 0)
        dms.data("Auction", 1) = rptAuctionList.Item(rowNo, 1)

    End Sub
End Class
