' Part of the parts sales form. It holds the form's mode flags, switches the layout for EPOS and
' quotation-only use, and reports how many VHC jobs and pick-list items are still pending. When
' the part number box raises DmsUpdated, the handler calls PartChanged, which loads the part and
' reprices it only if a discount is pending. Both methods collect their steps and errors in a
' message string and log it in Finally, so a log entry is written whether or not the call
' succeeds.
Imports System.Reflection
Imports TalvoTia
Imports DorleVo
Imports MinoZa
Imports DmsManufacturerInterfaces

Partial Public Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

    Private _epos As Boolean = False
    Private _discountNextPart As Boolean = False
    Private _partNo As String = ""
    Private ReadOnly _hpi As New Hpi
    Private _credEx As Boolean = False
    Private _workshopQuoteId As String = ""
    Private _eposCreditNote As Boolean = False
    Private _isQuotation As Boolean = False
    Private WithEvents FrmKits As New frmPartsSearchKit
    Private _isItCard As Boolean = True

    Private ReadOnly _vhcIndex As New Dictionary(Of Integer, Integer)
    Private _creditOverride As Boolean = False
    Private _ActiveOrderCancellation As Boolean = False
    ''' <summary>
    ''' Setup
    ''' </summary>
    Public Sub New(Optional bookedOut As Boolean = False)

        InitializeComponent()
        ' Creates the "Part" record as the form is built, before it can be shown.
        Dms.CreateRecordOnly("Part")
        _bookedOut = bookedOut
    End Sub

    Public Property OrderNo() As String
        Get
            Return _orderNo
        End Get
        Set(ByVal value As String)
            _orderNo = value
        End Set
    End Property

    Public Property QuoteId() As String
        Get
            Return _workshopQuoteId
        End Get
        Set(ByVal value As String)
            ' A null or empty value keeps the previous quote id, but the screen still switches to
            ' quotation-only layout on every set.
            If String.IsNullOrEmpty(value) = False Then
                _workshopQuoteId = value
            End If
            SetScreenForQuotationOnly()
        End Set
    End Property

    Private Sub CalculateTotVhcToBePriced()
        Dim rowCount As Integer
        rowCount = Me.RptVhcJobs.DataRowCount
        ' With 3 rows the label reads "There are currently 3 vhc jobs…", with 1 row it uses the
        ' singular wording, and with 0 rows it is hidden.
        If rowCount > 0 Then
            Me.LblTotVhcToBePriced.Visible = True
            If rowCount > 1 Then
                Me.LblTotVhcToBePriced.Text = String.Format("There are currently {0} vhc jobs awaiting parts pricing", rowCount)
            Else
                Me.LblTotVhcToBePriced.Text = String.Format("There is currently {0} vhc job awaiting parts pricing", rowCount)
            End If
        Else
            Me.LblTotVhcToBePriced.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Hides ribbon pages 1 and 2 and groups 14 to 17, leaving group 18 visible; nothing in this
    ''' code shows them again.
    ''' </summary>
    Private Sub SetScreenForQuotationOnly()
        Me.RibbonPage1.Visible = False
        Me.RibbonPage2.Visible = False
        Me.RibbonPageGroup14.Visible = False
        Me.RibbonPageGroup15.Visible = False
        Me.RibbonPageGroup16.Visible = False
        Me.RibbonPageGroup17.Visible = False
        Me.RibbonPageGroup18.Visible = True

    End Sub
    Private Sub ShowPickListCount()

        Try
            Dim pickListItemCount As Integer = 0
            ' The zero-count text is set before the server call, so if that call or the CInt
            ' conversion fails, the label keeps this text and the error only goes to diagnostics.
            Me.LblCountOfBasketItems.Text = "There are currently 0 pick-list items waiting to be processed"

            Dms.CreateRecordOnly("pickcount")
            Dms.CreateRecordOnly("args")
            ' The branch number goes in the first field of "args", and the first field of the
            ' returned "pickcount" record is read as the count.
            Dms.Data("args", 1, 0, 0) = dmsUser.BranchNo
            Dms.Record("pickcount") = Dms.CallProg("WIN.POS.PICKLIST.COUNT", Dms.Record("args"))
            pickListItemCount = CInt(Dms.Data("pickcount", 1, 0, 0))

            If pickListItemCount = 0 Then
                Me.LblCountOfBasketItems.ForeColor = Color.DarkGreen
            End If
            ' A negative count matches neither branch, so the default text stays in its current
            ' colour.
            If pickListItemCount > 0 Then
                Dim stringReformatter = "item"
                If pickListItemCount <> 1 Then stringReformatter = "items"
                Me.LblCountOfBasketItems.Text = "There are currently " & pickListItemCount.ToString & " pick-list " & stringReformatter & " waiting to be processed"
                Me.LblCountOfBasketItems.ForeColor = Color.Red
                ' For a count of 1 the text is built with "item", and then "are" is replaced by
                ' "is", giving "There is currently 1 pick-list item waiting to be processed".
                If pickListItemCount = 1 Then
                    Me.LblCountOfBasketItems.Text = Me.LblCountOfBasketItems.Text.Replace("are", "is")
                End If
            End If

        Catch ex As Exception
            Me.WriteDiagnostics("frmPartsSales_ShowPickListCount - Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Shows the form modally and returns only once it closes.
    ''' </summary>
    Public Sub DmsShowDialog()
        ShowDialog()
    End Sub

    Private Sub mnuExit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Public Property Epos() As Boolean
        Get
            Return _epos
        End Get
        Set(ByVal Value As Boolean)
            _epos = Value
            WriteDiagnostics("Setting EPOS=" & _epos.ToString)
            ' EPOS mode hides the goods and VAT totals and shows the ATV, UPT and
            ' transaction-count fields; TxtPrice's Amc is 6 here and 4 otherwise.
            If _epos = True Then
                Me.TxtGoods.Visible = False
                Me.TxtVat.Visible = False
                Me.Label6.Visible = False
                Me.Label7.Visible = False
                Me.TxtPrice.Amc = 6
                Me.LblATV.Visible = True
                Me.LblNoTransactions.Visible = True
                Me.LblUpt.Visible = True
                Me.TxtATV.Visible = True
                Me.TxtUPT.Visible = True
                Me.TxtNoTrans.Visible = True
            Else
                Me.TxtPrice.Amc = 4
                Me.TxtGoods.Visible = True
                Me.TxtVat.Visible = True
                Me.Label6.Visible = True
                Me.Label7.Visible = True
                Me.LblATV.Visible = False
                Me.LblNoTransactions.Visible = False
                Me.LblUpt.Visible = False
                Me.TxtATV.Visible = False
                Me.TxtUPT.Visible = False
                Me.TxtNoTrans.Visible = False
            End If
        End Set
    End Property

    Private Sub txtPartNo_DmsUpdated() Handles TxtPartNo.DmsUpdated
        Dim msg As String = "Enter txtPartNo_DmsUpdated()"

        ' Exceptions from PartChanged are logged here, not rethrown, so a failed part load does
        ' not stop the input box.
        Try
            PartChanged()
        Catch ex As Exception
            msg &= AM & "Error: " & ex.Message
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex,
                                                      "DmsParts", Dms.DbVersion, Dms.NavUser, MethodBase.GetCurrentMethod().Name))
        Finally
            LogMemberEvents(CLSID, ".txtPartNo_DmsUpdated", msg.Split(AM))
            WriteDiagnostics("in txtPartNo_DmsUpdated")
        End Try
    End Sub


    Private Sub PartChanged()
        Dim msg As String = "Enter PartChanged()"

        Try

            ' The part is loaded before any repricing, so UpdatePrice works on the part that was
            ' just entered.
            LoadPart(False)

            ' Repricing runs only while _discountNextPart is set; this method never clears the
            ' flag.
            If _discountNextPart Then
                msg &= AM & "Updating Price..."
                WriteDiagnostics("Updating Price...")
                UpdatePrice()
            End If


        Catch ex As Exception
            msg &= AM & "Error: " & ex.Message
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex,
                                                      "DmsParts", Dms.DbVersion, Dms.NavUser, MethodBase.GetCurrentMethod().Name))
        Finally
            LogMemberEvents(CLSID, ".PartChanged", msg.Split(AM))
            WriteDiagnostics("in PartChanged")
        End Try
    End Sub


End Class
