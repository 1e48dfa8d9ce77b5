' Drives a screen for one retail mail-order return, whose number is passed to the constructor. On
' load, server programs fill the header record and the products grid. Accept saves the header,
' processes the return, prints the resulting invoice, deletes the pending return and closes the
' form. The handlers share named records held in dms ("tmp", "Returns", "Result", "MailOrder"), so
' Load must succeed before Accept or the save button can work.
Imports DmsObjects

Public Class frmRetailMailOrderReturn
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Set once in the constructor; used to build the argument record on load and again for the
    ''' delete call.
    ''' </summary>
    Dim _ReturnsNo As String
    Sub New(ReturnsNo As String)
        MyBase.New()

        Call InitializeComponent()

        _ReturnsNo = ReturnsNo
    End Sub


    Private Sub frmRetailMailOrderReturn_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            dms.CreateRecordOnly("Refund")
            dms.CreateRecordOnly("tmp")
            ' "tmp" holds the return number in field 1 and "1" in field 2; Accept reuses this
            ' record unchanged for the process call.
            dms.Data("tmp", 1, 0, 0) = _ReturnsNo
            dms.Data("tmp", 2, 0, 0) = "1"
            dms.CreateRecordOnly("Returns")
            ' The header is kept in "Returns"; UpdateData sends it back, and Accept reads field 5
            ' of it as the mail order key.
            dms.Record("Returns") = dms.CallProg("WIN.RETAIL.MAILORDER.RETURNS.HEADER", dms.Record("tmp"))
            rptProductsReturned.PopulateCallAsync("WIN.RETAIL.MAILORDER.RETURNS.DETAIL", dms.Record("tmp"), False)

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderReturn_frmRetailMailOrderReturn_Load - Error: " & ex.Message, Nothing)
            ' Accept is disabled on a load failure because "Returns" or "tmp" may be incomplete.
            btnAccept.Enabled = False
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "Mail Order Return")
        End Try

    End Sub

    Private Sub btnAccept_Click(sender As System.Object, e As System.EventArgs) Handles btnAccept.Click

        Try
            UpdateData()
            Dim MailOrderId As String = dms.Data("Returns", 5, 0, 0)
            dms.CreateRecordOnly("Result")
            ' Field 2 of the result becomes the invoice document number printed below.
            dms.Record("Result") = dms.CallProg("WIN.RETAIL.MAILORDER.RETURNS.PROCESS", dms.Record("tmp"))

            dms.createrecord("MailOrder", "MAIL.ORDERS", MailOrderId, clsDmsData.ReadAction.NoLockOrFail)

            dms.CreateRecordOnly("MailOrderBak")
            dms.Record("MailOrderBak") = dms.Record("MailOrder")

            ' An empty field 1 is treated as not found, so the same key is read again from the
            ' cleared file.
            If dms.Data("MailOrder", 1, 0, 0) = "" Then
                dms.createrecord("MailOrder", "MAIL.ORDERS,CLEARED", MailOrderId, clsDmsData.ReadAction.NoLockOrFail)
            End If

            Select Case dms.Data("MailOrder", 42, 1, 0)

                Case "1"
                Case "2"

            End Select

            Dim Func As New Functions
            Func.GetDocument("INVOICE", dms.Data("Result", 2, 0, 0), False, dmsuser.BranchNo, False, 5, 1, True)

            ' "tmp" is rebuilt with the branch number in field 2, so it must come after the
            ' process call, which needs the load-time values.
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1, 0, 0) = _ReturnsNo
            dms.Data("tmp", 2, 0, 0) = dmsuser.BranchNo
            dms.CallProg("WIN.RETAIL.MAILORDER.RETURN.DELETE", dms.Record("tmp"))
            ' Reached only when every step succeeds; otherwise the error is logged and the form
            ' stays open.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderReturn_btnAccept_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Function PostCode() As String
        Try
            ' "Address" is read once, keyed by value 1 of mail order field 6, then reused.
            If Not dms.RecordExists("Address") Then dms.createrecord("Address", "ADDRESSES", dms.Data("MailOrder", 6, 1, 0), clsDmsData.ReadAction.NoLockOrFail)
            Return dms.Data("Address", 1, 0, 0)
        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderReturn_PostCode - Error: " & ex.Message, Nothing)
            Return ""
        End Try
    End Function

    Private Function HouseNo() As String
        Try
            If dms.Datanumeric("MailOrder", 6, 2, 0) = 0 Then Return ""
            If Not dms.RecordExists("Address") Then dms.createrecord("Address", "ADDRESSES", dms.Data("MailOrder", 6, 1, 0), clsDmsData.ReadAction.NoLockOrFail)
            ' Value 2 of field 6 selects a value of address field 3; for example, 2 returns its
            ' second value.
            Return dms.Data("Address", 3, CInt(dms.Datanumeric("MailOrder", 6, 2, 0)), 0)
        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderReturn_HouseNo - Error: " & ex.Message, Nothing)
            Return ""
        End Try
    End Function

    Private Sub UpdateData()
        dms.CallProg("WIN.RETAIL.MAILORDER.RETURN.UPDATE.HEADER", dms.Record("Returns"))
    End Sub

    Private Sub DmsButton1_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton1.Click
        Try
            UpdateData()
        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderReturn_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
