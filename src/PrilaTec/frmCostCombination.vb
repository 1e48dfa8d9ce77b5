''' <summary>
''' Lets the user split one job-card request across four sub-lines, each shown by a lookup and a
''' text box bound to the shared "JobCard" record held in dms. The constructor stores the record and
''' works out which request index the controls use. Load then binds the text boxes and lookups for
''' labour or non-labour mode. Each lookup change runs CheckType, which may fill in an account or
''' replace the whole record through another dialog. OK closes the form only when the percentages
''' total exactly 100 and each counted type "8" sub-line has an account, and the caller reads the
''' result back through JobCard.
''' </summary>
Public Class frmCostCombination


    ''' <summary>
    ''' Index the controls and the account checks use; for a non-labour request it is replaced by
    ''' nlIndex.
    ''' </summary>
    Private _requestNo As Integer
    ''' <summary>
    ''' Request number exactly as passed in, kept for the manufacturer warranty call in CheckType.
    ''' </summary>
    Private _originalRequestNo As Integer
    Private isNonLabour As Boolean
    ''' <summary>
    ''' Count of "O" requests from 1 up to and including the given request, which is that request's
    ''' position among the "O" requests.
    ''' </summary>
    Private nlIndex As Integer = 0

    Public Sub New(ByVal jobCard As PrideRel.DynamicArray, ByVal requestNo As Integer)
        MyBase.New()
        InitializeComponent()
        'required for popups
        dms.CreateRecordOnly("JobCard")
        dms.record("JobCard") = jobCard

        _originalRequestNo = requestNo
        'determine if this is a non-labour combination job
        If dms.data("JobCard", 7, requestNo, 0) = "O" Then
            isNonLabour = True

            'loop through to find out which index the non-labour is on
            For x As Integer = 1 To requestNo
                If dms.data("JobCard", 7, x, 0) = "O" Then
                    nlIndex += 1
                End If
            Next

            'when no non-labour index was found, dont change the request no
            If nlIndex Then
                requestNo = nlIndex
            End If
        Else
            isNonLabour = False
        End If

        ' All eight controls share one index, which is nlIndex in non-labour mode.
        DmsLookup1.Vmc = requestNo
        DmsTextBox1.Vmc = requestNo
        DmsLookup2.Vmc = requestNo
        DmsTextBox2.Vmc = requestNo
        DmsLookup3.Vmc = requestNo
        DmsTextBox3.Vmc = requestNo
        DmsLookup4.Vmc = requestNo
        DmsTextBox4.Vmc = requestNo
        _requestNo = requestNo
    End Sub

    Private Sub frmCostCombination_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Text boxes read position 105 in non-labour mode and 106 otherwise, matching what
        ' CombinationValid sums; the lookups are only rebound in non-labour mode.
        If isNonLabour Then
            DmsTextBox1.Amc = 105
            DmsTextBox2.Amc = 105
            DmsTextBox3.Amc = 105
            DmsTextBox4.Amc = 105

            DmsLookup1.Amc = 104
            DmsLookup2.Amc = 104
            DmsLookup3.Amc = 104
            DmsLookup4.Amc = 104

            DmsTextBox1.Vmc = nlIndex
            DmsTextBox2.Vmc = nlIndex
            DmsTextBox3.Vmc = nlIndex
            DmsTextBox4.Vmc = nlIndex
        Else
            DmsTextBox1.Amc = 106
            DmsTextBox2.Amc = 106
            DmsTextBox3.Amc = 106
            DmsTextBox4.Amc = 106
        End If
        ' Refreshing after the rebinding makes the controls show the values at their new
        ' positions.
        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' CheckType can replace the whole record, so this returns the current record rather than the
    ''' array passed to the constructor.
    ''' </summary>
    Public ReadOnly Property JobCard() As PrideRel.DynamicArray
        Get
            Return dms.record("JobCard")
        End Get
    End Property

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' The two validation messages keep the dialog open. If either check throws, the error
        ' is logged and the dialog also stays open.
        Try
            If Not CombinationValid() Then
                DorleVo.clsDmsData.DmsMsgbox("Percentages must add to 100!", MsgBoxStyle.Exclamation, "Combination Job Costing") : Exit Sub
            End If

            If Not CheckForSLAccount() Then
                DorleVo.clsDmsData.DmsMsgbox("Account Not Selected!", MsgBoxStyle.Exclamation, "Combination Job Costing") : Exit Sub
            End If

        Catch exc As Exception
            WriteDiagnostics("frmCostCombination.vb_btnOk_Click - Error: " & exc.Message, Nothing)
            DorleVo.clsDmsData.DmsMsgbox("Combination could not be validated!", MsgBoxStyle.Exclamation, "Combination Job Costing") : Exit Sub

        End Try
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads each entry of the text-box position for this request and sums them; no entries sum to
    ''' 0 and fail.
    ''' </summary>
    Private Function CombinationValid() As Boolean
        Dim percentages As New List(Of Decimal)
        Dim amc As Integer = 0
        Dim vmc As Integer = 0

        If isNonLabour Then
            amc = 105
            vmc = nlIndex
        Else
            amc = 106
            vmc = _requestNo
        End If

        For x As Integer = 1 To dms.Dcount("JobCard", amc, vmc)
            ' An empty or non-numeric entry throws here, which btnOk_Click catches and reports as
            ' a failed validation.
            percentages.Add(Decimal.Parse(dms.datamr2("JobCard", amc, vmc, x)))
        Next

        ' Example: 60 and 40 pass, but three entries of 33.33 sum to 99.99 and fail, because the
        ' match must be exact.
        If Convert.ToDouble(percentages.Sum()) = 100.0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns False as soon as a sub-line of type "8" has an empty account field; the loop count
    ''' comes from the same position the text boxes and percentages use.
    ''' </summary>
    Private Function CheckForSLAccount() As Boolean
        Dim Amc As Integer = 0
        Dim accType As Integer = 0
        Dim SubLines As Integer = 0

        If isNonLabour Then
            Amc = 104
            accType = 103
            SubLines = 105
        Else
            Amc = 101
            accType = 102
            SubLines = 106
        End If

        For x As Integer = 1 To dms.Dcount("JobCard", SubLines, _requestNo)
            ' Type "8" is the case where CheckType opens the sales ledger chooser, so a cancelled
            ' chooser is caught here.
            If dms.data("JobCard", Amc, _requestNo, x) = "8" AndAlso String.IsNullOrEmpty(dms.data("JobCard", accType, _requestNo, x)) Then Return False
        Next
        Return True
    End Function


    ''' <summary>
    ''' The lookup number is passed through as the sub-line number.
    ''' </summary>
    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            CheckType(1)

        Catch exc As Exception
            WriteDiagnostics("frmCostCombination.vb_DmsLookup1_DmsChanged - Error: " & exc.Message, Nothing)

        End Try
    End Sub
    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged
        Try
            CheckType(2)

        Catch exc As Exception
            WriteDiagnostics("frmCostCombination.vb_DmsLookup2_DmsChanged - Error: " & exc.Message, Nothing)

        End Try
    End Sub
    Private Sub DmsLookup3_DmsChanged() Handles DmsLookup3.DmsChanged
        CheckType(3)
    End Sub
    Private Sub DmsLookup4_DmsChanged() Handles DmsLookup4.DmsChanged
        CheckType(4)
    End Sub

    ''' <summary>
    ''' Ensure the payee's are the correct type
    ''' </summary>
    Private Sub CheckType(ByVal SubLine As Integer)
        Dim Amc As Integer = 0
        Dim accType As Integer = 0

        If isNonLabour Then
            Amc = 104
            accType = 103
        Else
            Amc = 101
            accType = 102
        End If

        ' Position 104 or 101 holds the type the lookup selected for this sub-line; accType is
        ' where the chosen account is written.
        Select Case dms.data("JobCard", Amc, _requestNo, SubLine)
            Case "2"

                Try
                    Dim manInterface As New DmsManufacturerInterfaces.Interfaces
                    ' The whole record is replaced by the returned one, and the call uses the
                    ' request number as passed in, not nlIndex.
                    dms.record("JobCard") = manInterface.ServiceWarrantyCostJobLine(dms.record("JobCard"), _originalRequestNo, SubLine)

                Catch exc As Exception
                    WriteDiagnostics("frmCostCombination.vb_CheckType - Error: " & exc.Message, Nothing)

                End Try

            Case "3"
                Dim ChooseAccountNumber As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SlInternal)
                ' A cancelled chooser leaves the account field unchanged.
                If ChooseAccountNumber.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    dms.data("JobCard", accType, _requestNo, SubLine) = ChooseAccountNumber.AccountNumber
                End If
                Try
                    ChooseAccountNumber.Dispose()
                    ChooseAccountNumber = Nothing
                Catch exc As Exception
                End Try

            Case "6"
                ' The lease account is held once for the whole record at position 99, so it is
                ' asked for only when that field is empty.
                If dms.data("JobCard", 99, 3, 0) = "" Then
                    If DorleVo.clsDmsData.DmsMsgbox("No lease company attached to vehicle. Select?", MsgBoxStyle.YesNo, "Lease Company") = MsgBoxResult.Yes Then
                        Dim ChooseLeaseAccount As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SlLease)
                        If ChooseLeaseAccount.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            dms.data("JobCard", 99, 3, 0) = ChooseLeaseAccount.AccountNumber
                            ' On OK the lease account is stored for the record, position 99/4 is
                            ' set to 1, and the same account is written to this sub-line.
                            dms.data("JobCard", 99, 4, 0) = 1
                            dms.data("JobCard", accType, _requestNo, SubLine) = ChooseLeaseAccount.AccountNumber
                        End If
                        Try
                            ChooseLeaseAccount.Dispose()
                            ChooseLeaseAccount = Nothing
                        Catch exc As Exception
                        End Try
                    End If
                Else
                    ' An existing lease account is copied to the sub-line without prompting.
                    dms.data("JobCard", accType, _requestNo, SubLine) = dms.data("JobCard", 99, 3, 0)
                End If

            Case "5"
                'am going to use the insurance costing screen for this but the values will be passed the other way
                Dim insurance As New frmCostInsurance(dms.record("JobCard"))
                ' Only OK replaces the record with the one from the insurance form; a cancel keeps
                ' the current record.
                If insurance.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    dms.record("JobCard") = insurance.Jobcard
                End If
                Try
                    insurance.Dispose()
                    insurance = Nothing
                Catch exc As Exception
                End Try

            Case "4"
                ' Both branches leave; only a value other than "1" at position 35 shows the
                ' warning, and nothing is written either way.
                If dms.data("JobCard", 35, 0, 0) = "1" Then
                    Exit Sub
                Else
                    DorleVo.clsDmsData.DmsMsgbox("Not Sales Department Vehicle!", MsgBoxStyle.Exclamation, "Sales Department Costing")
                    Exit Sub
                End If


            Case "8"
                ' The account chosen here is what CheckForSLAccount later requires for type "8".
                Dim ChooseAccountNumber As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SalesLedger)
                If ChooseAccountNumber.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    dms.data("JobCard", accType, _requestNo, SubLine) = ChooseAccountNumber.AccountNumber
                End If
                Try
                    ChooseAccountNumber.Dispose()
                    ChooseAccountNumber = Nothing
                Catch exc As Exception
                End Try
        End Select
    End Sub

End Class
