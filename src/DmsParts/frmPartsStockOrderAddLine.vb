''' <summary>
''' Lets the user add lines to an existing stock order, one part at a time or a whole kit. A part
''' number, typed or picked from the search dialog, is upper-cased and checked by the backend detail
''' program. A valid part shows only the extra entry fields that its detail record flags. The Add
''' button then sends the "Part" record to the add-line program and clears it. A kit skips the part
''' checks and is sent as soon as the kit search dialog raises its selection event, and the "Part"
''' and "PartDetail" records held by dms carry state between these steps.
''' </summary>
Public Class frmPartsStockOrderAddLine

    ''' <summary>
    ''' Order reference from the caller, written into field 4 of every add-line request.
    ''' </summary>
    Private _StockOrderRef As String
    Public Event PartAdded()

    ''' <summary>
    ''' Creates the empty "Part" record before any event can write into it, and reads the order
    ''' record with the NoLock read action.
    ''' </summary>
    Public Sub New(ByVal StockOrderRef As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Create Part Object
        dms.CreateRecordOnly("Part")
        _StockOrderRef = StockOrderRef
        dms.createrecord("Order", "ORDERS", StockOrderRef, DorleVo.clsDmsData.ReadAction.NoLock)
    End Sub

    Private Sub frmPartsStockOrderAddLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtPartNo_DmsUpdated() Handles txtPartNo.DmsUpdated
        AddPart()
    End Sub

    Private Sub AddPart()
        Try
            ' An empty part number leaves the form unchanged, so no lookup is made.
            If dms.Data("Part", 1, 0, 0) = "" Then Exit Sub
            dms.Data("Part", 1, 0, 0) = dms.Data("Part", 1, 0, 0).ToUpper
            ' The whole "Part" record goes to the detail program, so the branch is set before the
            ' call.
            dms.Data("Part", 2, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.CreateRecordOnly("PartDetail")
            dms.Record("PartDetail") = dms.CallProg("WIN.PARTS.GET.DETAIL", dms.Record("Part"))
            ' Replaces the typed number with field 2 of the returned detail.
            dms.Data("Part", 1, 0, 0) = dms.Data("PartDetail", 2, 0, 0)
            ' Field 1 "0" means the part was not found, and field 88 "1" means it cannot be
            ' ordered. Either way the number is cleared and Enter moves to Close, so Enter cannot
            ' send the rejected line.
            If dms.Data("PartDetail", 1, 0, 0) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox("Invalid Part No!", MsgBoxStyle.Exclamation, "Add Part to Order")
                dms.Data("Part", 1, 0, 0) = ""
                Me.AcceptButton = btnClose
                txtPartNo.Focus()
                Exit Sub
            ElseIf dms.Data("PartDetail", 88, 0, 0) = "1" Then
                DorleVo.clsDmsData.DmsMsgbox("Product can not be ordered!", MsgBoxStyle.Exclamation, "Add Part to Order")
                dms.Data("Part", 1, 0, 0) = ""
                Me.AcceptButton = btnClose
                txtPartNo.Focus()
                Exit Sub
            End If

            ' Each new line starts with a quantity of 1.
            dms.Data("Part", 3, 0, 0) = "1" '<-- Quantity.

            ' All six optional fields are hidden first, so fields shown for the previous part do
            ' not stay visible.
            lblVin.Visible = False
            lblCle.Visible = False
            lblNRE.Visible = False
            lblEmetteur.Visible = False
            lblRoue.Visible = False
            lblPneumatique.Visible = False

            txtVin.Visible = False
            txtCle.Visible = False
            txtNRE.Visible = False
            txtEmetteur.Visible = False
            txtRoue.Visible = False
            txtPneumatique.Visible = False

            ' Each value 1 to 6 of field 113 switches on one label and text box pair. For example,
            ' value 3 greater than 0 shows the NRE pair.
            If dms.datanumeric("PartDetail", 113, 1, 0) > 0 Then
                lblVin.Visible = True
                txtVin.Visible = True
            End If

            If dms.datanumeric("PartDetail", 113, 2, 0) > 0 Then
                lblCle.Visible = True
                txtCle.Visible = True
            End If

            If dms.datanumeric("PartDetail", 113, 3, 0) > 0 Then
                lblNRE.Visible = True
                txtNRE.Visible = True
            End If

            If dms.datanumeric("PartDetail", 113, 4, 0) > 0 Then
                lblEmetteur.Visible = True
                txtEmetteur.Visible = True
            End If

            If dms.datanumeric("PartDetail", 113, 5, 0) > 0 Then
                lblRoue.Visible = True
                txtRoue.Visible = True
            End If

            If dms.datanumeric("PartDetail", 113, 6, 0) > 0 Then
                lblPneumatique.Visible = True
                txtPneumatique.Visible = True
            End If
            ' Enter now sends the line.
            Me.AcceptButton = btnAdd
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockOrderAddLine_AddPart - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' A value of exactly "1" in field 113 makes the matching field mandatory. For example,
            ' if value 2 is "1" and value 2 of Part field 7 is empty, nothing is sent. A value
            ' such as 2 shows the field but does not require it.
            For i As Integer = 1 To 6
                If dms.Data("PartDetail", 113, i, 0) = "1" And dms.Data("Part", 7, i, 0) = "" Then
                    DorleVo.clsDmsData.DmsMsgbox("Not all mandatory fields filled in!", MsgBoxStyle.Critical, "Part Details Required")
                    Exit Sub
                End If
            Next


            dms.CreateRecordOnly("Result")
            dms.Data("Part", 2, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.Data("Part", 4, 0, 0) = _StockOrderRef
            dms.Record("Result") = dms.CallProg("WIN.PARTS.STOCK.ORDER.ADD.LINE", dms.Record("Part"))

            ' Both records are replaced with a new array, so the next part starts empty and the
            ' mandatory check does not use the previous part's flags.
            dms.resetrecord("Part")
            Dim newPart As New PrideRel.DynamicArray
            dms.Record("Part") = newPart
            dms.Record("PartDetail") = newPart

            ' Raised only after a single part line is sent, not after a kit.
            RaiseEvent PartAdded()
            Me.AcceptButton = btnClose
            txtPartNo.Focus()
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockOrderAddLine_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Runs from the kit dialog's KitSelected event. It clears the part number and puts the kit
    ''' number in field 5, then sends the request to the same add-line program.
    ''' </summary>
    Private Sub AddKit(ByVal KitNo As String)
        Try
            dms.CreateRecordOnly("Result")
            dms.Data("Part", 4, 0, 0) = _StockOrderRef
            dms.Data("Part", 1, 0, 0) = ""
            dms.Data("Part", 5, 0, 0) = KitNo
            dms.Data("Part", 2, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.Record("Result") = dms.CallProg("WIN.PARTS.STOCK.ORDER.ADD.LINE", dms.Record("Part"))

            dms.resetrecord("Part")
            dms.resetrecord("PartDetail")
            Me.AcceptButton = btnClose
            txtPartNo.Focus()
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockOrderAddLine_AddKit - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnAddKit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddKit.Click
        Try
            Dim PartsSearchKit As New frmPartsSearchKit
            PartsSearchKit.AllowNew = False
            PartsSearchKit.CloseOnSelect = True
            ' The handler stays attached only while the dialog exists, because the dialog is
            ' disposed right after it closes.
            AddHandler PartsSearchKit.KitSelected, AddressOf AddKit
            PartsSearchKit.ShowDialog()
            PartsSearchKit.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockOrderAddLine_btnAddKit_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            Dim frmSearchPart As New frmSearchPart
            ' Only an OK result copies the chosen number, which is then checked exactly like a
            ' typed one.
            If frmSearchPart.ShowDialog = Windows.Forms.DialogResult.OK Then
                dms.Data("Part", 1, 0, 0) = frmSearchPart.PartNo
                AddPart()
            End If
            frmSearchPart.Dispose()
            frmSearchPart = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockOrderAddLine_btnSearch_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


End Class
