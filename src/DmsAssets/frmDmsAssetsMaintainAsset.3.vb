' Runs the asset maintenance form. It loads an asset record from the server, or requests a new
' asset number, then copies the record into the controls and sends changed fields back when the
' form is closed. All state lives in named dms records. "asset" is the working copy, and "Backup"
' is the snapshot Populate takes after each load; UpdateData and CheckBudget compare the two.
' Field update handlers fill in dependent fields, or ask server programs to rebuild budget
' profiles and then refill the matching report. On load, LoadUp runs before PopulateMaintHist, and
' LoadUp branches on AssetNo, so AssetNo needs a value before the form loads.
Imports System.ComponentModel
Imports DorleVo
Imports DmsObjects
Imports Navigator.Core.Common

Partial Public Class frmDmsAssetsMaintainAsset
    Inherits TalvoTia.frmDmsBase

#Region "Initialise"

    ''' <summary>
    ''' Setting the property also fetches and shows that asset through DisplayVehicleAsset. Code
    ''' that must only change the number, such as PopulateMaintHist, reads _AssetNo instead.
    ''' </summary>
    Public Property AssetNo As String
        Get
            Return _AssetNo
        End Get
        Set(ByVal value As String)
            _AssetNo = value
            DisplayVehicleAsset(_AssetNo)
        End Set
    End Property

    Private Sub LoadUp()

        ' LoadingInterface is cleared first because DisplayVehicleAsset and Populate exit at once
        ' while it is True, and both can run inside this method.
        dms.NoEvents = False
        LoadingInterface = False

        WriteDiagnostics("3. inside frmDmsMaintainAsset.LoadUp()")

        Try

            With dms

                .CreateRecordOnly("asset")
                .CreateRecordOnly("args")

                ' A non-empty number other than "NEW" loads that asset. "NEW" asks the server for
                ' a new number, and an empty number falls through and only gets the defaults
                ' below.
                If AssetNo.Length > 0 And Not AssetNo.Equals("NEW") Then

                    DisplayVehicleAsset(AssetNo)

                Else

                    If AssetNo.Equals("NEW") Then
                        ' This sets AssetNo through the property, so the new record is fetched
                        ' again and Populate runs before the defaults below are written over it.
                        GetNewAssetNumber()
                    End If

                    dms.datanumeric("asset", 23, 0, 0) = 21
                    dms.data("asset", 22, 0, 0) = "D"
                    dms.data("asset", 61, 0, 0) = clsDmsData.Date

                End If

                ' _isNewItem is set only by GetNewAssetNumber. _brList was built by Populate
                ' during that call, and the user's branch number is looked up in it to fill field
                ' 11.
                If _isNewItem Then
                    dms.data("asset", 11, 0, 0) = _brList.Item(dmsuser.BranchNo.ToString).Number
                End If

            End With

        Catch ex As Exception

            WriteDiagnostics("Error: " & ex.Message)

        End Try

        ' This check sits outside the Try, so it still runs when loading failed. A nonzero field
        ' 166 hides txtFulleOwned and defaults field 69 to "1" only when field 69 is empty.
        If dms.datanumeric("asset", 166, 0, 0) <> "0" Then

            txtFulleOwned.Visible = False
            If dms.data("asset", 69, 0, 0) = "" Then
                dms.data("asset", 69, 0, 0) = "1"
            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns False and warns the user when field 2, 3 or 11 is empty. For example, with fields 2
    ''' and 11 empty the message lists "Make/Model" and then "Branch", one per line, before the
    ''' closing sentence.
    ''' </summary>
    Private Function CheckMandatoryFields() As Boolean

        Dim reasons As New ArrayList

        If dms.data("asset", 2, 0, 0) = "" Then
            reasons.Add("Make/Model")
        End If

        If dms.data("asset", 3, 0, 0) = "" Then
            reasons.Add("Reg No")
        End If

        If dms.data("asset", 11, 0, 0) = "" Then
            reasons.Add("Branch")
        End If

        Dim LogicBroken() As String = CType(reasons.ToArray(GetType(String)), String())

        If LogicBroken.Length > 0 Then

            Dim mymessage As String = "Missing Fields:" & Environment.NewLine & Environment.NewLine

            For Each LogicBreak As String In LogicBroken
                mymessage &= LogicBreak & Environment.NewLine
            Next

            mymessage = mymessage & "Please complete these fields before saving the record."

            clsDmsData.DmsMsgbox(mymessage, MsgBoxStyle.Exclamation, "Error: Mandatory Fields")

            Return False

        End If

        Return True

    End Function

    ''' <summary>
    ''' Fetches the asset through _RPCGET, using a one-field "assetno" record as the key, and
    ''' replaces the whole "asset" record with the reply. Populate then refreshes the controls and
    ''' the Backup snapshot. On an exception the error is only logged, so the previous record stays
    ''' on screen.
    ''' </summary>
    Private Sub DisplayVehicleAsset(ByVal AssetNo As String)

        If LoadingInterface = True Then Exit Sub

        WriteDiagnostics("4. inside frmDmsMaintainAsset.DisplayVehicleAsset()")

        Try

            dms.CreateRecordOnly("asset")
            dms.CreateRecordOnly("assetno")

            dms.data("assetno", 1, 0, 0) = AssetNo

            dms.record("asset") = dms.CallProg(_RPCGET, dms.record("assetno"))

            Populate()

        Catch ex As Exception

            WriteDiagnostics("Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Sends "args" with an empty field 1 and the user's staff number, branch and name. The reply
    ''' becomes the "asset" record, and its field 1 holds the new number. The fleet number box is
    ''' then disabled and focus moves to the registration box.
    ''' </summary>
    Private Sub GetNewAssetNumber()

        WriteDiagnostics("5. inside frmDmsMaintainAsset.GetNewAssetNumber()")

        Try

            With dms

                _isNewItem = True

                .data("args", 1, 0, 0) = String.Empty
                .data("args", 2, 0, 0) = dmsuser.StaffNo
                .data("args", 3, 0, 0) = dmsuser.BranchNo
                .data("args", 4, 0, 0) = dmsuser.StaffName

                .record("asset") = .CallProg(_RPCGET, .record("args"))
                AssetNo = dms.data("asset", 1, 0, 0)

                dmsTxtFleetNo.Enabled = False

                dmsTxtVrm.Focus()

                .RefreshControls()

            End With

        Catch ex As Exception

            WriteDiagnostics("Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Looks up the registration in field 3 through HPI and maps the reply into the asset record.
    ''' It stops with a message when field 3 is empty.
    ''' </summary>
    Private Sub HpiCheck()

        Try

            dms.data("tmpVehicle", 1, 0, 0) = dms.data("asset", 3, 0, 0)

            If dms.data("tmpVehicle", 1, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Enter Reg No before clicking VRM button", MsgBoxStyle.Information, "HPI Check")
                Exit Sub
            End If

            HPI.DescriptiveCheck(dms.data("tmpVehicle", 1, 0, 0), True, True)

            dms.CreateRecordOnly("HpiVehicle")
            ' The HPI reply is read back under a key made of "tmp" and the machine name.
            dms.record("HpiVehicle") = HPI.BuildCustomerRecord("tmp" & System.Environment.MachineName)

            ' Values 1 to 8 of HPI field 1 are joined with dots. For example, values "A" and "B"
            ' with the rest empty give "A.B......".
            dms.data("tmpVehicle", 2, 0, 0) = dms.data("HpiVehicle", 1, 1, 0) & "." _
                                            & dms.data("HpiVehicle", 1, 2, 0) & "." _
                                            & dms.data("HpiVehicle", 1, 3, 0) & "." _
                                            & dms.data("HpiVehicle", 1, 4, 0) & "." _
                                            & dms.data("HpiVehicle", 1, 5, 0) & "." _
                                            & dms.data("HpiVehicle", 1, 6, 0) & "." _
                                            & dms.data("HpiVehicle", 1, 7, 0) & "." _
                                            & dms.data("HpiVehicle", 1, 8, 0)

            dms.data("tmpVehicle", 4, 0, 0) = dms.data("HpiVehicle", 3, 0, 0)

            dms.data("asset", 5, 0, 0) = dms.data("HpiVehicle", 9, 1, 0)

            dms.data("asset", 4, 0, 0) = dms.data("HpiVehicle", 7, 1, 0)

            dms.data("asset", 31, 0, 0) = dms.data("HpiVehicle", 13, 2, 0) 'Fuel type'

            dms.data("asset", 30, 0, 0) = dms.data("HpiVehicle", 3, 0, 0) ' CC

            ' Make and model '
            Dim MakeModel As String = dms.data("HpiVehicle", 1, 0, 0).Replace(clsDmsData.VM, ".")
            dms.data("asset", 2, 0, 0) = MakeModel

            dms.NoEvents = False
            dms.RefreshControls()

        Catch ex As Exception

            WriteDiagnostics("Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the branch list, takes the Backup snapshot, sets button states and fills the budget
    ''' reports and RFL history from the current asset record. It must run after every reload so
    ''' that UpdateData compares against the record the user actually started from.
    ''' </summary>
    Private Sub Populate()

        If LoadingInterface = True Then Exit Sub
        WriteDiagnostics("6. inside frmDmsMaintainAsset.Populate()")

        ' _brList is built before the Try, so an exception here stops Populate before the snapshot
        ' is taken.
        _brList = New AssetsBranchList(dms.data("asset", 11, 0, 0))

        Try

            If Not dms.RecordExists("Backup") Then

                dms.CreateRecordOnly("Backup")

            Else

                dms.resetrecord("Backup")

            End If

            ' The snapshot copies the whole record as one string. UpdateData exits early when the
            ' two strings are still equal.
            dms.record("Backup").StringVal = dms.record("asset").StringVal

            'Only allow terminate if the asset has not been terminated before                       '
            If dms.data("asset", 48, 0, 0) <> "" Then
                btnTerminate.Visible = False
            Else
                btnTerminate.Visible = True
            End If


            ' Maintenance budget report        '
            rptMaintenanceBudget.PopulateToDynArray(dms.record("asset"), {145, 146}, {"Month", "Amount"}, {"String", "String"})

            ' RFL Profile                      '
            DmsRptRfl.PopulateToDynArray(dms.record("asset"), {151, 152}, {"Month", "Amount"}, {"String", "String"})

            ' Interest budget                  '
            rptInterest.PopulateToDynArray(dms.record("asset"), {157, 158}, {"Month", "Amount"}, {"String", "String"})

            ' Depreciation budget report       '
            rptDepreciation.PopulateToDynArray(dms.record("asset"), {163, 164}, {"Month", "Amount"}, {"String", "String"})

            ' Finance payment report           '
            rptFin.PopulateToDynArray(dms.record("asset"), {169, 170}, {"Month", "Amount"}, {"String", "String"})

            ' Each report is sorted on column 0, its Month column.
            rptFin.SortAscending(0)
            rptMaintenanceBudget.SortAscending(0)
            DmsRptRfl.SortAscending(0)
            rptDepreciation.SortAscending(0)
            rptInterest.SortAscending(0)

            With tblRflHistory

                .ClearTable()
                .Cols = 3
                .ColHeaderDesc(1) = "Date"
                .ColWidth(1) = 10
                .ColHeaderDesc(2) = "Supplier"
                .ColWidth(2) = 20
                .ColHeaderDesc(3) = "Amount"
                .ColWidth(3) = 10
                .ColJustification(3) = HorizontalAlignment.Right
                .resizeTable()

                ' Each value of field 127 gives one row. The matching value positions of fields
                ' 128 and 129 supply the supplier and the amount, so the three fields are expected
                ' to hold the same number of values.
                For i As Integer = 1 To dms.Dcount("asset", 127, 0)
                    .AddRow({dms.dataDate("asset", 127, i, 0),
                            dms.data("asset", 128, i, 0),
                            dms.datamr2("asset", 129, i, 0)}, False, False)
                Next

            End With

            ' The invoice button is shown only when field 42 is filled and field 166 is
            ' numerically zero.
            If dms.data("Asset", 42, 0, 0) <> "" AndAlso dms.datanumeric("Asset", 166, 0, 0) = 0 Then
                btnInvoiceToFinanceCompany.Visible = True
            Else
                btnInvoiceToFinanceCompany.Visible = False
            End If

            If dms.data("asset", 46, 0, 0) <> "" Then ' disbale purchase button if there is already a purchase invoice number on the record
                btnPurchase.Enabled = False
            Else
                btnPurchase.Enabled = True
            End If

            ' Standard record population
            PopulateControl(TabPage1)

        Catch ex As Exception

            WriteDiagnostics("Error: " & ex.Message)


        End Try

    End Sub

    ''' <summary>
    ''' Builds "updaterec", in which field 1 holds the asset number and each later field holds
    ''' either the changed value or empty, and sends it through _RPCSET. The reply is stored in
    ''' "UpdateResult" and is not read here.
    ''' </summary>
    Private Sub UpdateData()

        Dim i As Integer = 0
        ' The highest field number present in the asset record sets the end of the loop.
        Dim int_ubound As Integer = dms.Dcount("asset", 0, 0)

        If Not dms.RecordExists("updaterec") Then dms.CreateRecordOnly("updaterec")

        ' Unchanged fields go out empty, so a field cleared to empty is sent the same way as a
        ' field left alone. Fields 2 to the asset record's last are compared and sent. Backup is not
        ' refreshed after the call, so a second call sends the same changes again.
        If dms.record("Backup").StringVal = dms.record("asset").StringVal Then Exit Sub

        Try

            dms.data("updaterec", 1, 0, 0) = AssetNo

            For i = 2 To int_ubound

                ' For example, if Backup field 5 is "X" and asset field 5 is "Y", updaterec field
                ' 5 becomes "Y". An unchanged field 6 goes out empty.
                If dms.data("Backup", i, 0, 0).Equals(dms.data("asset", i, 0, 0)) Then
                    dms.data("updaterec", i, 0, 0) = String.Empty
                Else
                    dms.data("updaterec", i, 0, 0) = dms.data("asset", i, 0, 0)
                End If

            Next

            ' The staff number travels as the second value of field 1, next to the asset number.
            dms.data("updaterec", 1, 2, 0) = dmsuser.StaffNo

            dms.record("UpdateResult") = dms.CallProg(_RPCSET, dms.record("updaterec"))

        Catch ex As Exception

            WriteDiagnostics("Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' For existing assets only, a change to field 142 asks the user to confirm before UpdateData
    ''' runs. A Yes sends every changed field, not only field 142.
    ''' </summary>
    Private Sub CheckBudget()

        Try

            If Not _isNewItem Then
                If Not dms.data("asset", 142, 0, 0).Equals(dms.data("Backup", 142, 0, 0)) Then
                    Dim retval As MsgBoxResult = clsDmsData.DmsMsgbox("Are you sure you want to update budgets and split over remaining months? ", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "updat budget")
                    If retval = MsgBoxResult.Yes Then
                        UpdateData()
                    End If
                End If

            End If



        Catch ex As Exception

            WriteDiagnostics("Error: " & ex.Message)


        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the form should go on to the HPI lookup. That is when the server finds no
    ''' duplicates, when the user declines to view them, or when the duplicates dialog does not set
    ''' discontinue.
    ''' </summary>
    Private Function CheckVrm() As Boolean
        If Not dms.RecordExists("vrmcheck") Then dms.CreateRecordOnly("vrmcheck")
        If Not dms.RecordExists("vrmcheckres") Then dms.CreateRecordOnly("vrmcheckres")

        dms.data("vrmcheck", 1, 0, 0) = dms.data("asset", 3, 0, 0)
        dms.record("vrmcheckres") = dms.CallProg("WIN.ASSET.CHECKVRM", dms.record("vrmcheck"))

        ' The first attribute of the reply must be an integer string. Convert.ToInt32 throws
        ' otherwise, and nothing in this method catches it. For example, a reply of "2" followed
        ' by further attributes gives the plural message.
        Dim DupsFound As Integer = Convert.ToInt32(dms.record("vrmcheckres").StringVal.Split(clsDmsData.AM)(0))

        If DupsFound > 0 Then
            Dim msg As String = String.Empty
            If DupsFound = 1 Then
                msg = "One duplicate record for " & dms.data("asset", 3, 0, 0) & " found in stock. Would you like to view this record before continuing?"
            Else
                msg = "There are " & DupsFound & " duplicate records for " & dms.data("asset", 3, 0, 0) & " found in stock. Would you like to view these records before continuing?"
            End If


            Dim retval As MsgBoxResult = clsDmsData.DmsMsgbox(msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Duplicate Vrm")
            If retval = MsgBoxResult.No Then
                Return True
            Else
                Dim dup As New frmDuplicateVrms
                dup.regno = dms.data("asset", 3, 0, 0)
                dup.ShowDialog()
                Return Not dup.discontinue
            End If
        Else
            Return True
        End If

    End Function

    Private Function NewAsset() As String

        Return String.Empty

    End Function

#End Region

#Region "Events"


    ''' <summary>
    ''' LoadUp runs first so that the asset number and record are settled before the maintenance
    ''' history is requested.
    ''' </summary>
    Private Sub frmDmsAssetsMaintainAsset_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        WriteDiagnostics("2. inside frmDmsMaintainAsset_Load()")
        LoadUp()
        PopulateMaintHist()

    End Sub

    Private Sub frmDmsAssetsMaintainAsset_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        UpdateData()
    End Sub

    Private Sub dmsBtnCloseForm_Click(ByVal sender As Object, ByVal e As EventArgs) Handles dmsBtnCloseForm.Click
        ' checking for purchase/sale date mismatch'

        If dms.data("asset", 44, 0, 0) <> "" AndAlso dms.datanumeric("asset", 43, 0, 0) > dms.datanumeric("asset", 44, 0, 0) Then
            ' if purchase date is newer than sale date this is a mistake'
            clsDmsData.DmsMsgbox("The start date is greater than end date.", _
                                 MsgBoxStyle.Exclamation, _
                                 "Error: Purchase & Proposed Sale Details")

            txtPurchEndDate.Focus()
            Exit Sub

        End If

        If Not CheckMandatoryFields() Then Exit Sub
        UpdateData()

        ' Me.Close raises Closing, which calls UpdateData again after the call just above.
        Me.Close()

    End Sub

    Private Sub dmsBtnVrm_Click(ByVal sender As Object, ByVal e As EventArgs) Handles dmsBtnVrm.Click
        ' The HPI lookup runs only when CheckVrm allows it. CalcNextMotDate runs either way.
        If CheckVrm() Then
            HpiCheck()
        End If

        CalcNextMotDate()
    End Sub

    Private Sub DmsTextBox7_DmsUpdated() Handles txtPurchAssetValue.DmsUpdated
        ' have come back to allow us to default the financed from date to the purchase amount '

        If dms.datanumeric("asset", 42, 0, 0) <> 0 AndAlso _isNewItem = True Then
            If dms.datanumeric("asset", 166, 0, 0) = 0 Then
                dms.datanumeric("asset", 166, 0, 0) = dms.datanumeric("asset", 42, 0, 0)
            End If
        End If

    End Sub

    Private Sub DmsTextBox8_DmsUpdated() Handles txtPurchStartDate.DmsUpdated

        ' For a new asset, the date in field 43 is copied into fields 62, 92, 71 and 82, but only
        ' into those that are still empty, so dates the user has entered are kept.
        If _isNewItem Then

            If dms.data("asset", 62, 0, 0) = String.Empty Then dms.data("asset", 62, 0, 0) = dms.data("asset", 43, 0, 0)
            If dms.data("asset", 92, 0, 0) = String.Empty Then dms.data("asset", 92, 0, 0) = dms.data("asset", 43, 0, 0)
            If dms.data("asset", 71, 0, 0) = String.Empty Then dms.data("asset", 71, 0, 0) = dms.data("asset", 43, 0, 0)
            If dms.data("asset", 82, 0, 0) = String.Empty Then dms.data("asset", 82, 0, 0) = dms.data("asset", 43, 0, 0)

            dms.RefreshControls()

            SpreadPayments()
            _calculatingFinance = False

        End If

    End Sub

    Private Sub SpreadRFL()

        ' All three of fields 122, 126 and 125 must be filled. The server program then returns the
        ' whole asset record with the RFL profile in fields 151 and 152, and the report is
        ' refilled from them.
        If dms.data("asset", 122, 0, 0) = "" Or dms.data("asset", 126, 0, 0) = "" Or dms.data("asset", 125, 0, 0) = "" Then
            Exit Sub
        End If

        dms.record("asset") = dms.CallProg("WIN.ASSETS.CALC.RFL.PROFILE", dms.record("asset"))
        DmsRptRfl.PopulateToDynArray(dms.record("asset"), {151, 152}, {"Month", "Amount"}, {"String", "String"})

    End Sub

    ''' <summary>
    ''' Multiplies each value-mark-separated number by 100 and truncates it with Int, which rounds
    ''' toward negative infinity. Values that do not parse in the current culture are left as they
    ''' are. For example, "0.125" becomes "12" and "-0.125" becomes "-13".
    ''' </summary>
    Private Function Internalise(ByVal Value As String) As String

        ' For Each gives no index, so vm_count follows the position of f so that the result can be
        ' written back into fields.
        Dim vm_count As Integer = -1

        Dim fields() As String = Value.Split(clsDmsData.VM)

        For Each f As String In fields

            vm_count += 1

            Try

                Dim rate As Double = Double.Parse(f)
                rate *= 100

                fields(vm_count) = Int(rate)

            Catch

            End Try

        Next

        Return String.Join(clsDmsData.VM, fields)

    End Function

    Private Function MaintCalcReady() As Boolean

        ' Assigning to the function name makes False the default result, so each Exit Function
        ' below returns False. The result is True only when both fields are filled.
        MaintCalcReady = False

        If dms.data("asset", 44, 0, 0) = String.Empty Then Exit Function ' no sale date yet           '
        If dms.data("asset", 142, 0, 0) = String.Empty Then Exit Function ' no annual maintenance yet '
        Return True
    End Function

    Private Function InterestCalcReady() As Boolean

        ' The result is True only when fields 62, 44, 166 and 42 are all filled.
        InterestCalcReady = False

        If dms.data("asset", 62, 0, 0) = String.Empty Then Exit Function ' financed from date          '
        If dms.data("asset", 44, 0, 0) = String.Empty Then Exit Function ' finance proposed sale date '
        If dms.data("asset", 166, 0, 0) = String.Empty Then Exit Function ' amount financed            '
        If dms.data("asset", 42, 0, 0) = String.Empty Then Exit Function ' finance purchase value      '

        Return True

    End Function

    Private Function DeprCalcReady() As Boolean

        ' The result is True only when fields 43, 44, 45 and 42 are all filled.
        DeprCalcReady = False

        If dms.data("asset", 43, 0, 0) = String.Empty Then Exit Function ' purchased from date '
        If dms.data("asset", 44, 0, 0) = String.Empty Then Exit Function ' purchased to date   '
        If dms.data("asset", 45, 0, 0) = String.Empty Then Exit Function ' depreciation rate   '
        If dms.data("asset", 42, 0, 0) = String.Empty Then Exit Function ' finance value       '
        Return True

    End Function

    Private Sub SpreadInterest()

    End Sub

    Private Sub SpreadDepr()

    End Sub

    Private Sub SpreadMaint()
        If Not MaintCalcReady() Then
            Exit Sub
        End If
        ' The server program recalculates the maintenance profile and returns the whole asset
        ' record. The report is then refilled from fields 145 and 146.
        dms.record("asset") = dms.CallProg("WIN.ASSETS.CALC.MAINTENANCE.PROFILE", dms.record("asset"))
        rptMaintenanceBudget.PopulateToDynArray(dms.record("asset"), {145, 146}, {"Month", "Amount"}, {"String", "String"})
    End Sub

    Private Sub SpreadPayments()

    End Sub

    ''' <summary>
    ''' Joins asset fields 2 to the last with attribute marks. The separator is added only once the
    ''' builder is non-empty, so leading empty fields add nothing. For example, field 2 = "" and
    ''' field 3 = "X" start the string with "X".
    ''' </summary>
    Private Function GetAssetString() As String

        Dim str As New Text.StringBuilder
        Dim SCol As String = clsDmsData.AM

        With dms
            For fcount As Integer = 2 To .Dcount("asset", 0, 0)
                If str.Length <> 0 Then str.Append(SCol)
                str.Append(.data("asset", fcount, 0, 0))
            Next
        End With

        Return str.ToString

    End Function

    Private Sub DmsTextBox9_DmsUpdated() Handles txtPurchEndDate.DmsUpdated

        ' For a new asset, this runs only once field 166 is filled. _calculatingFinance is then
        ' cleared, which lets FincanceCalcReady report readiness again.
        If _isNewItem = True Then
            If dms.data("asset", 166, 0, 0) <> String.Empty Then
                SpreadPayments()
                _calculatingFinance = False
            End If
        End If

    End Sub

    Private Sub DmsTextBox16_DmsUpdated() Handles DmsTextBox16.DmsUpdated

        If _isNewItem = True Then
            ' Both field 167 and field 166 must be filled, and only new assets are handled.
            If dms.data("asset", 167, 0, 0) <> String.Empty And dms.data("asset", 166, 0, 0) <> String.Empty Then
                SpreadPayments()
                _calculatingFinance = False
            End If
        End If

    End Sub

    Private Sub DmsTextBox20_DmsUpdated() Handles DmsTextBox20.DmsUpdated
        CalcPaymentProfile()
    End Sub

    Private Sub DmsTextBox30_DmsUpdated() Handles DmsTextBox30.DmsUpdated
        ' Unlike the handlers above, this one is not limited to new assets. It needs fields 171
        ' and 166 to be filled.
        If dms.data("asset", 171, 0, 0) <> String.Empty And dms.data("asset", 166, 0, 0) <> String.Empty Then
            SpreadPayments()
            _calculatingFinance = False
        End If
    End Sub

    ''' <summary>
    ''' Returns False while _calculatingFinance is set. Otherwise it returns True only when fields
    ''' 62, 44 and 166 are all non-empty.
    ''' </summary>
    Private Function FincanceCalcReady() As Boolean

        If _calculatingFinance = True Then Return False

        Dim fund_from As String = dms.data("asset", 62, 0, 0) ' financed from date'
        Dim purch_to As String = dms.data("asset", 44, 0, 0) ' purchased to date '

        Dim fin_value As String = dms.data("asset", 166, 0, 0)   ' finance proposed sale value'

        Return (fund_from.Length > 0 And
                purch_to.Length > 0 And
                fin_value.Length > 0)

    End Function

    Private Sub DmsButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsButton3.Click

        ChooseAlternateBranch()

    End Sub

    ''' <summary>
    ''' The dialog receives the branch list and the current field 11. Its CurrentBranch is written
    ''' back after ShowDialog whatever way the dialog was closed.
    ''' </summary>
    Private Sub ChooseAlternateBranch()

        Dim frmSelect As New frmDmsAssetsSelectBranch
        frmSelect.BranchList = _brList
        frmSelect.CurrentBranch = dms.data("asset", 11, 0, 0)

        frmSelect.ShowDialog()

        dms.data("asset", 11, 0, 0) = frmSelect.CurrentBranch
        frmSelect = Nothing

        dms.NoEvents = False
        dms.RefreshControls()

    End Sub


    Private Sub DmsTextBox17_DmsUpdated() Handles DmsTextBox17.DmsUpdated

        SpreadRFL()

    End Sub

    Private Sub DmsTextBox32_DmsUpdated() Handles DmsTextBox32.DmsUpdated

        SpreadRFL()

    End Sub

    Private Sub DmsTextBox27_DmsUpdated() Handles DmsTextBox27.DmsUpdated

        SpreadRFL()

    End Sub

    Private Sub DmsTextBox28_DmsUpdated() Handles DmsTextBox28.DmsUpdated

        SpreadMaint()

    End Sub

    Private Sub DmsTextBox25_DmsUpdated() Handles DmsTextBox25.DmsUpdated

        SpreadMaint()

    End Sub

    Private Sub DmsTextBox29_DmsUpdated() Handles DmsTextBox29.DmsUpdated

        SpreadMaint()

    End Sub

    Private Sub DmsTextBox15_DmsUpdated() Handles DmsTextBox15.DmsUpdated

        SpreadMaint()

    End Sub

    Private Sub DmsTextBox24_DmsUpdated()
        SpreadDepr()
    End Sub

    Private Sub DmsTextBox26_DmsUpdated() Handles DmsTextBox26.DmsUpdated
        SpreadInterest()
    End Sub

    Private Sub DmsTextBox19_DmsUpdated() Handles DmsTextBox19.DmsUpdated
        SpreadPayments()
    End Sub

    Private Sub DmsBtnRefresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsBtnRefresh.Click
        PopulateMaintHist()
    End Sub

    ''' <summary>
    ''' The request carries _AssetNo and the user's branch. The backing field is read so that the
    ''' AssetNo setter does not fetch the record again. The report fills itself through an
    ''' asynchronous server call.
    ''' </summary>
    Private Sub PopulateMaintHist()
        If Not dms.RecordExists("mainthist") Then dms.CreateRecordOnly("mainthist")
        If Not dms.RecordExists("mainthistargs") Then dms.CreateRecordOnly("mainthistargs")
        dms.data("mainthistargs", 1, 0, 0) = _AssetNo
        dms.data("mainthistargs", 2, 0, 0) = dmsuser.BranchNo
        rptHistory.PopulateCallAsync("WIN.ASSET.MAINT.HIST", dms.record("mainthistargs"), False)

    End Sub

    ''' <summary>
    ''' The selected tab is bound every time it is shown. Income and recharges are requested again
    ''' on each visit, while outstanding purchase orders load only once.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged

        PopulateControl(TabControl1.SelectedTabPage)

        If TabControl1.SelectedTabPage Is tabOutstandingPO Then
            populateOutstandingPurchaseOrders()
        End If

        If TabControl1.SelectedTabPage Is tabRecharges Then
            populateRecharges()
        End If

        If TabControl1.SelectedTabPage Is tabIncome Then
            populateIncome()
        End If

    End Sub
    Private Sub populateIncome()

        ' Income, recharges and outstanding orders all build their arguments in the shared "tmp"
        ' record.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = _AssetNo
        rptIncome.PopulateCallAsync("WIN.ASSET.INCOME.REPORT", dms.record("tmp"), False)

    End Sub
    Private Sub populateRecharges()

        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = _AssetNo
        rptRecharges.PopulateCallAsync("WIN.ASSET.RECHARGE.HISTORY", dms.record("tmp"), False)

    End Sub

    Private Sub populateOutstandingPurchaseOrders()

        ' _PoPopulated is set before the call, so later visits to the tab reuse the first result.
        If _PoPopulated = False Then

            _PoPopulated = True

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
            dms.data("tmp", 2, 0, 0) = _AssetNo
            rptOutstandingPo.PopulateCallAsync("WIN.ASSETS.OUTSTANDING.PURCHASE.ORDERS", dms.record("tmp"), False)

        End If

    End Sub

    Private Sub rptRecharges_RowSelected(RowNo As Integer) Handles rptRecharges.RowSelected

        Dim fnc As New Functions

        ' Column 0 of the selected row is passed as the invoice document number.
        fnc.GetDocument("INVOICE",
                        rptRecharges(RowNo, 0),
                        True, dmsuser.BranchNo,
                        False, 5, 1, True)

    End Sub

    Private Sub txtFinIniitlaPayment_DmsUpdated() Handles txtFinIniitlaPayment.DmsUpdated

        ' The second argument is 1, 2, 3 or 4, depending on which of the four finance boxes
        ' changed. When the check passes, an empty field 70 takes the value of field 42 before the
        ' payment profile is recalculated.
        If checkFinanceDetailInserted(66, 1) Then
            If dms.data("asset", 70, 0, 0) = "" Then
                dms.data("asset", 70, 0, 0) = dms.data("asset", 42, 0, 0)
            End If
            CalcPaymentProfile()
        End If

    End Sub

    Private Sub txtFinMonthlyPayment_DmsUpdated() Handles txtFinMonthlyPayment.DmsUpdated

        ' Same as the initial payment handler, with 2 as the second argument.
        If checkFinanceDetailInserted(66, 2) Then
            If dms.data("asset", 70, 0, 0) = "" Then
                dms.data("asset", 70, 0, 0) = dms.data("asset", 42, 0, 0)
            End If
            CalcPaymentProfile()
        End If

    End Sub

    Private Sub txtFinNoOfPayments_DmsUpdated() Handles txtFinNoOfPayments.DmsUpdated

        ' Same as the initial payment handler, with 3 as the second argument.
        If checkFinanceDetailInserted(66, 3) Then
            If dms.data("asset", 70, 0, 0) = "" Then
                dms.data("asset", 70, 0, 0) = dms.data("asset", 42, 0, 0)
            End If
            CalcPaymentProfile()
        End If

    End Sub

    Private Sub txtFinalPayment_DmsUpdated() Handles txtFinalPayment.DmsUpdated

        ' Same as the initial payment handler, with 4 as the second argument.
        If checkFinanceDetailInserted(66, 4) Then
            If dms.data("asset", 70, 0, 0) = "" Then
                dms.data("asset", 70, 0, 0) = dms.data("asset", 42, 0, 0)
            End If
            CalcPaymentProfile()
        End If

    End Sub

#End Region


End Class
