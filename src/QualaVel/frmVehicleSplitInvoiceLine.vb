Partial Public Class frmVehicleSplitInvoiceLine
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' This is the value position of this line within each Split attribute, and every field here
    ''' reads and writes at it.
    ''' </summary>
    Private _Vmc As Integer

    '3862 split invoice line form copied from  frmVehicleInvoiceLineSplit, Lineno represents form line no.
    Public Sub New(ByVal SplitRecord As PrideRel.DynamicArray, ByVal LineNo As Integer)
        'Version 1.1.2
        '4191 help Navigation 
        InitializeComponent()

        _Vmc = LineNo
        '3986 QA
        dms.CreateRecordOnly("Split")
        dms.record("Split") = SplitRecord

        '3986 QA
        DmsTextBox1.Vmc = _Vmc
        ' These replace the designer's value position of 1 so each box binds to the line being
        ' split. The update handlers pass the box's position, which therefore equals _Vmc.
        DmsTextBox2.Vmc = _Vmc
        DmsTextBox3.Vmc = _Vmc
        DmsTextBox4.Vmc = _Vmc
        DmsTextBox5.Vmc = _Vmc
        DmsTextBox6.Vmc = _Vmc
        DmsTextBox7.Vmc = _Vmc
        DmsTextBox8.Vmc = _Vmc
        DmsTextBox9.Vmc = _Vmc
        DmsTextBox10.Vmc = _Vmc

        '4240 make blank fields zero fields on the split form
        For I As Integer = 8 To 9 + dms.Dcount("Split", 1, 0) * 2
            ' Attributes 8 to 17 hold the line total, its VAT, and the amount and VAT of each of
            ' the four splits; those of the splits shown are read here. "-0" and "NO" both mark a
            ' hidden value and stay as the text "NO".
            ' Every other value goes through datamr2, which SplitRecord undoes by dividing by 100
            ' over the same attributes, so the two must change together.
            For J As Integer = 1 To dms.Dcount("Split", I, 0)
                If dms.data("Split", I, J, 0) = "-0" Or dms.data("Split", I, J, 0) = "NO" Then
                    dms.data("Split", I, J, 0) = "NO"
                Else
                    dms.datamr2("Split", I, J, 0) = dms.data("Split", I, J, 0)
                End If
            Next
        Next

        'dont show group boxes for not split lines 
        'assume we always have a split line 1. not sure we can have one without stock lines in anyway
        Dim DisplayGroups As Integer
        ' The count of values in attribute 1 sets how many splits show, and boxes are hidden from
        ' Split 4 downward.
        DisplayGroups = dms.Dcount("Split", 1, 0)


        If DisplayGroups < 4 Then GroupBox4.Visible = False
        If DisplayGroups < 3 Then GroupBox3.Visible = False
        If DisplayGroups < 2 Then GroupBox2.Visible = False

    End Sub

    Private Sub frmVehicleSplitInvoiceLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        'Version 1.1.2
        'If split record not balanced then must not close.
        Try
            ' Attribute 24 holds the amount still to allocate. Any non-zero remainder, positive or
            ' negative, keeps the dialog open.
            If dms.datanumeric("Split", 24, _Vmc, 0) Then
                DorleVo.clsDmsData.DmsMsgbox("Must Fully allocate the line before closing!", MsgBoxStyle.Exclamation, "Allocate Split")
            Else
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.btnClose_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Values are rewritten in place in the form's record before it is returned.
    ''' </summary>
    Public ReadOnly Property SplitRecord() As PrideRel.DynamicArray
        Get
            Try
                Dim SplitColumns As Integer = dms.Dcount("Split", 1, 0) '4196 options when vat free has been selected for one or more lines.


                ' This covers attribute 8 up to the VAT attribute of the last shown split, so two
                ' splits give 8 to 13. Attributes of hidden splits are left as loaded.
                For I As Integer = 8 To 9 + SplitColumns * 2
                    For J As Integer = 1 To dms.Dcount("Split", I, 0)
                        ' A VAT left blank by a Don't Show button comes back as "NO", the same as
                        ' its amount.
                        If dms.data("Split", I, J, 0) = "" Or dms.data("Split", I, J, 0) = "NO" Then
                            dms.data("Split", I, J, 0) = "NO"
                        Else

                            dms.data("Split", I, J, 0) = dms.datanumeric("Split", I, J, 0) / 100
                        End If
                    Next
                Next


                SplitRecord = dms.record("Split")

            Catch ex As Exception
                SplitRecord = dms.record("Split")
            End Try
        End Get
    End Property

    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated
        Try
            ' Only the four amount boxes trigger recalculation, because the VAT boxes are disabled
            ' and always derived.
            UpdateVat(DmsTextBox3.Vmc)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.DmsTextBox3_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox7_DmsUpdated() Handles DmsTextBox7.DmsUpdated
        Try
            UpdateVat(DmsTextBox7.Vmc)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.DmsTextBox7_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox6_DmsUpdated() Handles DmsTextBox6.DmsUpdated
        Try
            UpdateVat(DmsTextBox6.Vmc)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.DmsTextBox6_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox9_DmsUpdated() Handles DmsTextBox9.DmsUpdated
        Try
            UpdateVat(DmsTextBox9.Vmc)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.DmsTextBox9_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub UpdateVat(ByVal Vmc As Integer)
        'Version 1.2
        Try

            '4191 calculate vat if no vat is selected
            '4118 calculate net
            Dim amount As Decimal = ((dms.datanumeric("Split", 9, Vmc, 0) * 100) / dms.datanumeric("Split", 8, Vmc, 0))
            ' The line's VAT rate as a percentage is attribute 9 over attribute 8. It is snapped
            ' down to a half percent, with a 0.05 allowance. For example, 200 on 1000 gives 20,
            ' 174.9 on 1000 gives 17.49 and becomes 17.5, and 174 gives 17.4 and becomes 17.
            amount = Int((amount * 2) + 0.1) / 2
            'If vat isnt checked the amount is set to zero
            If dms.datanumeric("VatFree", 1, 0, 0) = "1" Then amount = 0


            'if not have a net vat section for any vat options selected on a single line 

            If dms.data("Split", 10, Vmc, 0) = "NO" Then
                dms.data("Split", 11, Vmc, 0) = "NO"
            ElseIf dms.datanumeric("VatFree", 2, 0, 0) = "1" Then
                ' VatFree attributes 2 to 5 are the per-split boxes, and a ticked one zeroes that
                ' split's VAT whatever the rate. The whole-line box, attribute 1, zeroes the rate
                ' instead, so no split gets VAT.
                dms.datanumeric("Split", 11, Vmc, 0) = 0
            Else
                ' Split VAT is the split amount times the rate over 100, so 500 at 20 gives 100.
                dms.datanumeric("Split", 11, Vmc, 0) = dms.datanumeric("Split", 10, Vmc, 0) * amount / 100
            End If

            If dms.data("Split", 12, Vmc, 0) = "NO" Then
                dms.data("Split", 13, Vmc, 0) = "NO"
            ElseIf dms.datanumeric("VatFree", 3, 0, 0) = "1" Then
                dms.datanumeric("Split", 13, Vmc, 0) = 0
            Else
                dms.datanumeric("Split", 13, Vmc, 0) = dms.datanumeric("Split", 12, Vmc, 0) * amount / 100
            End If

            If dms.data("Split", 14, Vmc, 0) = "NO" Then
                dms.data("Split", 15, Vmc, 0) = "NO"
            ElseIf dms.datanumeric("VatFree", 4, 0, 0) = "1" Then
                dms.datanumeric("Split", 15, Vmc, 0) = 0
            Else
                dms.datanumeric("Split", 15, Vmc, 0) = dms.datanumeric("Split", 14, Vmc, 0) * amount / 100
            End If


            If dms.data("Split", 16, Vmc, 0) = "NO" Then
                dms.data("Split", 17, Vmc, 0) = "NO"
            ElseIf dms.datanumeric("VatFree", 5, 0, 0) = "1" Then
                dms.datanumeric("Split", 17, Vmc, 0) = 0
            Else
                dms.datanumeric("Split", 17, Vmc, 0) = dms.datanumeric("Split", 16, Vmc, 0) * amount / 100
            End If

            '4191 if the new colums the don't charge totals are zero update the difference field 
            dms.datanumeric("Split", 24, Vmc, 0) = dms.datanumeric("Split", 8, Vmc, 0) - dms.datanumeric("Split", 10, Vmc, 0) - dms.datanumeric("Split", 12, Vmc, 0) - dms.datanumeric("Split", 14, Vmc, 0) - dms.datanumeric("Split", 16, Vmc, 0)

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.UpdateVat - Error: " & ex.Message, Nothing)
        End Try
    End Sub



    Private Sub btnNoCharge1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoCharge1.Click
        '4005 set split line don't charge fields to zero
        Try
            ' Zeroing the amount raises the amount still to allocate by the old value, so it must
            ' go to another split before Close will work.
            dms.data("Split", 10, _Vmc, 0) = "0"
            dms.data("Split", 11, _Vmc, 0) = "0"
            UpdateVat(_Vmc)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.btnNoCharge1_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnDontCharge2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDontCharge2.Click
        Try
            dms.data("Split", 12, _Vmc, 0) = "0"
            dms.data("Split", 13, _Vmc, 0) = "0"
            UpdateVat(_Vmc)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.btnDontCharge2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDontCharge3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDontCharge3.Click
        Try
            dms.data("Split", 14, _Vmc, 0) = "0"
            dms.data("Split", 15, _Vmc, 0) = "0"
            UpdateVat(_Vmc)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.btnDontCharge3_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDontCharge4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDontCharge4.Click
        Try
            dms.data("Split", 16, _Vmc, 0) = "0"
            dms.data("Split", 17, _Vmc, 0) = "0"
            UpdateVat(_Vmc)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.btnDontCharge4_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDontShow1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDontShow1.Click
        Try
            ' The amount is marked "NO" and the VAT is blanked; the recalculation then marks the
            ' VAT "NO" too, and SplitRecord returns both as "NO".
            dms.data("Split", 10, _Vmc, 0) = "NO"
            dms.data("Split", 11, _Vmc, 0) = ""
            UpdateVat(_Vmc)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.btnDontShow1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDontShow2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDontShow2.Click
        Try
            dms.data("Split", 12, _Vmc, 0) = "NO"
            dms.data("Split", 13, _Vmc, 0) = ""
            UpdateVat(_Vmc)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.btnDontShow2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDontShow3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDontShow3.Click
        Try
            dms.data("Split", 14, _Vmc, 0) = "NO"
            dms.data("Split", 15, _Vmc, 0) = ""
            UpdateVat(_Vmc)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.btnDontShow3_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDontShow4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDontShow4.Click
        Try
            dms.data("Split", 16, _Vmc, 0) = "NO"
            dms.data("Split", 17, _Vmc, 0) = ""
            UpdateVat(_Vmc)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.btnDontShow4_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Any of the five boxes recomputes all four splits, since the whole-line box changes the rate
    ''' they share.
    ''' </summary>
    Private Sub DmsCheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsCheckBox1.CheckedChanged, DmsCheckBox2.CheckedChanged, DmsCheckBox3.CheckedChanged, DmsCheckBox4.CheckedChanged, DmsCheckBox5.CheckedChanged
        Try
            UpdateVat(_Vmc)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoiceLine.DmsCheckBox1_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
