''' <summary>
''' Collects one free-typed part into a DMS record named FreePart and returns it through read-only
''' properties once the dialog closes with OK. The record's fields are 1 part number, 2 description,
''' 3 quantity, 4 value, 5 VAT amount, 6 VAT percent and 7 retail total. Editing the value, VAT
''' percent, VAT amount or quantity raises a DmsUpdated handler. That handler recalculates the
''' dependent VAT field, then the total, and refreshes the controls. The shared _vatNoEvents flag
''' stops the two VAT calculations from running inside each other.
''' </summary>
Public Class frmFreePart
    Inherits TalvoTia.frmDmsBase

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("FreePart")
        ' Quantity starts at 1 so a part counts once unless the user changes it.
        dms.data("FreePart", 3, 0, 0) = "1"
        dms.RefreshControls()

    End Sub

    Private Sub frmFreePart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Fields are written before validation, so a rejected attempt still leaves the typed
            ' text in the record.
            dms.data("FreePart", 1, 0, 0) = txtPartNo.Text.ToUpper
            dms.data("FreePart", 2, 0, 0) = txtDescription.Text
            dms.data("FreePart", 3, 0, 0) = txtQty.Text
            ' Only part number and description are required; quantity and value may stay empty.
            If dms.data("FreePart", 1, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Please enter a part number", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Free Type Part")
                Exit Sub
            ElseIf dms.data("FreePart", 2, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Please enter a description", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Free Type Part")
                Exit Sub
            End If
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' On an exception the form stays open and DialogResult is not set to OK.
            WriteDiagnostics("frmFreePart_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' While this is set, any nested call to either VAT calculation returns without doing anything,
    ''' so refreshing controls cannot recompute the field just written.
    ''' </summary>
    Private _vatNoEvents As Boolean = False

    Private Sub txtVatPercent_DmsUpdated() Handles txtVatPercent.DmsUpdated
        CalcVatValueFromPercent()
        CalcRetailTotal()
    End Sub

    Private Sub txtValue_DmsUpdated() Handles txtValue.DmsUpdated
        CalcVatValueFromPercent()
        CalcRetailTotal()
    End Sub

    Private Sub txtVat_DmsUpdated() Handles txtVat.DmsUpdated
        CalcVatPercentFromValue()
        CalcRetailTotal()
    End Sub

    Private Sub txtQty_DmsUpdated() Handles txtQty.DmsUpdated
        CalcRetailTotal()
    End Sub

    Private Sub CalcVatValueFromPercent()
        If Not _vatNoEvents Then
            _vatNoEvents = True

            Try
                ' VAT amount is value times percent over 100, rounded to a whole number; for
                ' example, value 200 at 20 gives 40.
                dms.datanumeric("FreePart", 5, 0, 0) = System.Math.Round(dms.datanumeric("FreePart", 4, 0, 0) * dms.datanumeric("FreePart", 6, 0, 0) / 100)

            Catch ex As Exception
                WriteDiagnostics("frmFreePart_CalcVatValueFromPercent - Error: " & ex.Message, Nothing)
            End Try
            dms.RefreshControls()
            _vatNoEvents = False
        End If
    End Sub

    Private Sub CalcVatPercentFromValue()
        If Not _vatNoEvents Then
            _vatNoEvents = True

            Try
                ' A zero value leaves the percent unchanged, which avoids dividing by zero.
                If dms.datanumeric("FreePart", 4, 0, 0) <> 0 Then
                    ' For example, VAT 35 on value 200 gives 17.5, which Math.Round's default
                    ' rounding to even makes 18.
                    dms.datanumeric("FreePart", 6, 0, 0) = System.Math.Round(dms.datanumeric("FreePart", 5, 0, 0) / dms.datanumeric("FreePart", 4, 0, 0) * 100)
                End If
            Catch ex As Exception
                WriteDiagnostics("frmFreePart_CalcVatPercentFromValue - Error: " & ex.Message, Nothing)
            End Try
            dms.RefreshControls()
            _vatNoEvents = False
        End If
    End Sub

    Private Sub CalcRetailTotal()
        Try
            ' Total is quantity times (value plus VAT); quantity 3, value 200 and VAT 40 give 720.
            dms.datanumeric("FreePart", 7, 0, 0) = dms.datanumeric("FreePart", 3, 0, 0) * (dms.datanumeric("FreePart", 4, 0, 0) + dms.datanumeric("FreePart", 5, 0, 0))
        Catch ex As Exception
            WriteDiagnostics("frmFreePart_CalcRetailTotal - Error: " & ex.Message, Nothing)
        End Try
        dms.RefreshControls()
    End Sub

    Public ReadOnly Property FreePartRecord() As PrideRel.DynamicArray
        Get
            Return dms.record("FreePart")
        End Get
    End Property

    Public ReadOnly Property PartNo() As String
        Get
            Return dms.data("FreePart", 1, 0, 0)
        End Get
    End Property

    Public ReadOnly Property PartDescription() As String
        Get
            Return dms.data("FreePart", 2, 0, 0)
        End Get
    End Property

    Public ReadOnly Property Qty() As String
        Get
            Return dms.data("FreePart", 3, 0, 0)
        End Get
    End Property

    Public ReadOnly Property Value() As String
        Get
            Return dms.data("FreePart", 4, 0, 0)
        End Get
    End Property

    Public ReadOnly Property VatRate() As String
        Get
            ' Returns field 5, the VAT amount, not the percent.
            Return dms.data("FreePart", 5, 0, 0)
        End Get
    End Property

    Public ReadOnly Property VatPercent() As String
        Get
            Return dms.data("FreePart", 6, 0, 0)
        End Get
    End Property

    Public ReadOnly Property RetailTotal() As String
        Get
            Return dms.data("FreePart", 7, 0, 0)
        End Get
    End Property

End Class
