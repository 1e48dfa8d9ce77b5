Imports DorleVo

Public Class frmHireAgreementClose

    Public Sub New(ByVal agreement As PrideRel.DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Hire")
        dms.Record("Hire") = agreement
        ' Return date and time default to now, overwriting any values in the passed agreement.
        dms.Data("Hire", 4, 0, 0) = DorleVo.clsDmsData.Date
        dms.Data("Hire", 5, 0, 0) = DorleVo.clsDmsData.Time

    End Sub

    Public ReadOnly Property HireAgreement() As PrideRel.DynamicArray
        Get
            Return dms.Record("Hire")
        End Get
    End Property

    ''' <summary>
    ''' On failure, the offending date or time is reset to now, a recalculation is flagged and
    ''' False is returned.
    ''' </summary>
    Private Function ValidateDateAndTimeOfReturn() As Boolean
        'The date of hire forms part of the key.... Therefore it is assumed that the
        'hire agreement has been loaded prior to bringing up this screen. If not, then
        'then the initial date and time of hire wont be shown.

        If dms.DataNumeric("Hire", 4, 0, 0) < dms.DataNumeric("Hire", 2, 0, 0) Then
            'Error pop up required as the return date is before date hire commenced
            clsDmsData.DmsMsgbox("Error: Date Returned must be after date hire commenced!", MsgBoxStyle.Exclamation, "Return Vehicle")
            dms.Data("Hire", 4, 0, 0) = clsDmsData.Date
            SetRequiredCalculation()
            Return False

            'error pop up required as the return time is before time hire commenced
        ElseIf dms.Data("Hire", 4, 0, 0) = dms.Data("Hire", 2, 0, 0) And _
                   dms.DataNumeric("Hire", 5, 0, 0) < dms.DataNumeric("Hire", 3, 0, 0) Then
            clsDmsData.DmsMsgbox("Error: Time Returned must be after date hire commenced!", MsgBoxStyle.Exclamation, "Return Vehicle")
            dms.Data("Hire", 5, 0, 0) = clsDmsData.Time
            SetRequiredCalculation()
            Return False
        Else
            'Time of return and date of return are valid.
            Return True
        End If
    End Function


    Private Sub Calculate()
        ' The save must come first so the price program works on the stored agreement, including
        ' unsaved edits. It also sets Hire(1), which the next steps pass on.
        SaveNoTest()
        If dms.Data("Result", 1, 0, 0) = "0" Then Exit Sub

        'Perform price calculation - must pass in exhange mileage so pass tariff types!!
        dms.CreateRecordOnly("Id")
        dms.Data("Id", 1, 0, 0) = dms.Data("Hire", 1, 0, 0)
        dms.Data("Id", 3, 0, 0) = "1"  'Only passing 1 tariff group
        dms.Data("Id", 4, 0, 0) = TalvoTia.frmDmsBase.dmsuser.CompanyNo
        dms.CallProg("WIN.HIRE.CALC.PRICE", dms.Record("Id"))
        ' Reloading replaces the whole Hire record with the repriced one from the database and
        ' redraws the charges.
        ReLoadAgreement()
        ' Clearing the flag is the only path shown that re-enables Return.
        _calcRequired = False
        btnReturn.Enabled = True
        lblCalcRequired.Visible = False
    End Sub

    Private Sub SaveNoTest()
        'Call the API to save.
        '############################################
        dms.CreateRecordOnly("Result")
        dms.Record("Result") = dms.CallProg("WIN.HIRE.AGREEMENT.SAVE", dms.Record("Hire"))
        ' A "0" in Result field 1 means the save failed and field 2 holds the message, not a key.
        If dms.Data("Result", 1, 0, 0) = "0" Then
            clsDmsData.DmsMsgbox("Error: " & dms.Data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Error Updating Agreement")
            Exit Sub
        End If
        dms.Data("Id", 1, 0, 0) = dms.Data("Result", 2, 0, 0)
        ' The agreement number returned by the save replaces the key. ReLoadAgreement then loads
        ' by this number.
        dms.Data("Hire", 1, 0, 0) = dms.Data("Result", 2, 0, 0) 'New Agreement number
        '############################################

    End Sub

    Private Sub ReLoadAgreement()
        LoadAgreement(dms.Data("Hire", 1, 0, 0))
    End Sub

    Private Sub LoadAgreement(ByVal AgreementNo As String)
        'This procedure will return the entire record held on the database.
        '###########################################################################
        dms.CreateRecordOnly("tmp") 'The fn should return result but as
        'this is an arraysite function, and CallProg doesn't work with Arraysite functions
        'we have to use the following hack.....
        dms.Data("tmp", 1, 0, 0) = AgreementNo

        dms.CreateRecordOnly("Hire")
        dms.Record("Hire") = dms.CallProg("WIN.HIRE.AGREEMENT.LOAD", dms.Record("tmp"))

        'Here customer Driver Address and House name may have been updated (Dms has field masked..)
        'Therefore it is necessary to write the driver address back into the record to prevent
        'the driver address and house name data being deleted off the database if save occurs.
        dms.Data("DriverAddress", 1, 0, 0) = dms.Data("Hire", 29, 1, 0).Replace(clsDmsData.SVM, clsDmsData.VM)

        'Store the operator number if it's not already
        'Hire(14,0,0) = SalesOpr
        dms.Data("Hire", 14, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
        'Populate Screen But Not Identification....
        Populate()

        dms.CreateRecordOnly("Payments")
        ' Payments holds the sum of every value in field 56.
        dms.Data("Payments", 1, 0, 0) = dms.SUMData("Hire", 56, 0, 0)

        dms.RefreshControls()
    End Sub

    Private Sub Populate()
        'This procedure is called to display coursely grained data from the record.
        '##########################################################################
        'Set up indices to maximise speed
        Dim HComp As Integer = dms.Dcount("Hire", 41, 0)
        Dim x As Integer

        With tblCharges

            ' The table is cleared and rebuilt on every call, so repeated calls do not duplicate
            ' rows.
            .ClearTable()
            .Cols = 7
            .ColHeaderDesc(1) = "Description"
            .ColWidth(1) = 200
            .ColHeaderDesc(2) = "Price"
            .ColWidth(2) = 100
            .ColJustification(2) = HorizontalAlignment.Right
            .ColHeaderDesc(3) = "Qty"
            .ColWidth(3) = 100
            .ColJustification(3) = HorizontalAlignment.Right
            .ColHeaderDesc(4) = "Net Total"
            .ColWidth(4) = 100
            .ColJustification(4) = HorizontalAlignment.Right
            .ColHeaderDesc(5) = "Vat"
            .ColWidth(5) = 100
            .ColJustification(5) = HorizontalAlignment.Right
            .ColHeaderDesc(6) = "Total"
            .ColWidth(6) = 100
            .ColJustification(6) = HorizontalAlignment.Right
            .ColWidth(7) = 100
            .ColJustification(7) = HorizontalAlignment.Left
            .ColHeaderDesc(7) = "Billed?"
            .resizeTable()

            Dim sCode As String

            ' Fields 42, 43, 45 and 75 are read at the same value position as field 41, so they
            ' must stay aligned line by line.
            For x = 1 To HComp


                If dms.Data("Hire", 42, x, 3) <> "" Then
                    sCode = "*"
                Else
                    sCode = ""
                End If

                ' Net is price times quantity divided by 100, and total is net plus the VAT
                ' column. For example, price 2500 with qty 3 gives 7500 / 100 = 75.00.
                .AddRow(New String() {dms.Data("Hire", 41, x, 1), _
                                     dms.DataMR2("Hire", 43, x, 1), _
                                     dms.Data("Hire", 42, x, 1) & sCode, _
                                     dms.FormatCurrency((dms.DataNumeric("Hire", 43, x, 1) * dms.DataNumeric("Hire", 42, x, 1)) / 100), _
                                     dms.DataMR2("Hire", 45, x, 1), _
                                     dms.FormatCurrency(((dms.DataNumeric("Hire", 43, x, 1) * dms.DataNumeric("Hire", 42, x, 1)) / 100) + dms.DataMR2("Hire", 45, x, 1)), _
                                     dms.Data("Hire", 75, x, 1)}, False, False)
            Next x
        End With
        dms.RefreshControls()

    End Sub

    ''' <summary>
    ''' The table is filled from the record passed in, not reloaded from the database.
    ''' </summary>
    Private Sub FrmHireAgreementClose_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Populate()
    End Sub

    Private Sub BtnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Both mileage (58) and fuel (60) must be non-empty before the dialog closes with OK.
        If dms.Data("Hire", 58, 0, 0) = String.Empty Or dms.Data("Hire", 60, 0, 0) = String.Empty Then
            clsDmsData.DmsMsgbox("Return mileage and fuel must be entered!", MsgBoxStyle.Exclamation, "Return Vehicle")
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub DmsTextBox4_DmsUpdated() Handles DmsTextBox4.DmsUpdated
        If dms.DataNumeric("Hire", 58, 0, 0) < dms.DataNumeric("Hire", 57, 0, 0) Then
            'This needs to be highlighted as the exchange mileage is less than the hire average
            If clsDmsData.DmsMsgbox("Return mileage less than Original mileage! Continue?", MsgBoxStyle.YesNo, "Return Vehicle") = MsgBoxResult.No Then
                ' Answering No empties the mileage, which then blocks Return until it is
                ' re-entered.
                dms.Data("Hire", 58, 0, 0) = String.Empty
            End If
        End If
        SetRequiredCalculation()
    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        If ValidateDateAndTimeOfReturn() Then
            'Set data has changed
            SetRequiredCalculation()
        End If
    End Sub

    Private Sub BtnCalculate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Dim x As Integer
        Dim HComp As Integer
        HComp = dms.Dcount("Hire", 41, 0)
        'Clear out time units 
        For x = 1 To HComp
            ' A non-empty value here is what Populate shows as "*" after the quantity. Clearing it
            ' means the marks shown after recalculation come only from the reloaded agreement.
            dms.Data("Hire", 42, x, 3) = String.Empty
        Next x
        'Clear out other non-specific charges
        For x = 16 To 22
            ' Positions 16 to 22 of field 63 are emptied. The tariff rates (1 to 8) and the
            ' discount (23) bound on this screen are kept.
            dms.Data("Hire", 63, x, 0) = String.Empty
        Next
        Calculate()
    End Sub

    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated
        If ValidateDateAndTimeOfReturn() Then
            'Set data has changed
            SetRequiredCalculation()
        End If
    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        SetRequiredCalculation()
    End Sub

    Private Sub SetRequiredCalculation()
        _calcRequired = True
        lblCalcRequired.Visible = True
        ' Return stays disabled until Calculate has run.
        btnReturn.Enabled = False
    End Sub

    Private _calcRequired As Boolean = False

    Private Sub TblCharges_RowSelected(ByVal rowNo As Integer) Handles tblCharges.RowSelected
        ' Only charge lines whose billed marker (field 75) is not "Y" can be edited. The same
        ' marker fills the "Billed?" column.
        If (dms.Data("Hire", 75, rowNo, 0) <> "Y") Then
            If (dms.Data("Hire", 75, rowNo, 0) <> "Y") Then
                Using form As New frmHireUpdateChargeLine(dms.Record("Hire"), rowNo)
                    form.ShowDialog()
                    ' The dialog result is not checked, so the record is always replaced with the
                    ' editor's copy and then repriced.
                    dms.Record("Hire") = form.HireRecord
                End Using
                Calculate()
            End If
        End If
    End Sub

    Private Sub BtnAddAdditional_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddAdditional.Click

        Using form As New frmHireAdditonalItems(dms.Record("Hire"))
            form.ShowDialog()
            dms.Record("Hire") = form.HireAgreement
        End Using
        ' Added items are shown without repricing, and the calculation flag is left unchanged.
        Populate()
    End Sub
End Class
