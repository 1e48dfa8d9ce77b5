''' <summary>
''' Collects a bottom-line discount for a parts invoice and hands it to the server program
''' WIN.PARTS.INVOICE.BOTTOMLINE. The constructor copies the invoice into the "PartsInvoice" record,
''' clears field 45, and sets its subvalue 3 from Epos and subvalue 4 from creditOverride as "1" or
''' "0". btnOk_Click checks that field 45 holds a price or percentage, sends the record, and on
''' success sets _OKClicked and closes. Callers should check _OKClicked before reading PartsInvoice,
''' because a failed call also leaves a reply in "Result".
''' </summary>
Public Class frmPartsSalesBottomLineDiscount

    Public _OKClicked As Boolean = False

    Sub New(ByVal PartsInvoice As PrideRel.DynamicArray, ByVal Epos As Boolean, ByVal creditOverride As Boolean)

        InitializeComponent()
        dms.CreateRecordOnly("PartsInvoice")
        dms.CreateRecordOnly(("Discount"))

        dms.record("PartsInvoice") = PartsInvoice
        ' Clearing field 45 first removes any earlier discount entry before the flags are written.
        dms.data("PartsInvoice", 45, 0, 0) = ""

        If Epos Then
            dms.data("PartsInvoice", 45, 3, 0) = "1"
        Else
            dms.data("PartsInvoice", 45, 3, 0) = "0"
        End If

        'outlet credit override
        If creditOverride Then
            dms.data("PartsInvoice", 45, 4, 0) = "1"
        Else
            dms.data("PartsInvoice", 45, 4, 0) = "0"
        End If

    End Sub

    Private Sub frmPartsSalesBottomLineDiscount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Try

            ' One filled entry is enough; entering both also passes.
            If dms.data("PartsInvoice", 45, 1, 0) = "" And dms.data("PartsInvoice", 45, 2, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Either a Price or Percentage must be entered", MsgBoxStyle.Exclamation, "Parts Discount")
                Exit Sub
            End If


            ' Only subvalue 2 is range-checked; subvalue 1 is sent unchecked.
            If dms.datanumeric("PartsInvoice", 45, 2, 0) > 10000 Or dms.datanumeric("PartsInvoice", 45, 2, 0) < 0 Then
                DorleVo.clsDmsData.DmsMsgbox("Percentage must be between 0 and 100!", MsgBoxStyle.Exclamation, "Parts Discount")
                Exit Sub
            End If

            dms.CreateRecordOnly("Result")

            dms.record("Result") = dms.CallProg("WIN.PARTS.INVOICE.BOTTOMLINE", dms.record("PartsInvoice"))

            ' A zero in field 46 means failure, with the message in field 47; any other value
            ' counts as success.
            If dms.data("Result", 46, 0, 0) = 0 Then
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 47, 0, 0), MsgBoxStyle.Exclamation, "Parts Discount")
                Exit Sub
            Else
                _OKClicked = True
                Me.Close()
            End If

        Catch ex As Exception
            ' Errors are only logged, so the form stays open and _OKClicked stays False.
            Me.WriteDiagnostics("frmPartsSalesBottomLineDiscount_btnOk_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Public ReadOnly Property PartsInvoice() As PrideRel.DynamicArray
        Get
            Return dms.record("Result")
        End Get
    End Property

End Class
