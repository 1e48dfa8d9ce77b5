''' <summary>
''' A form for building a list of items with quantities and prices, which it sends as a finance
''' request of type "B" or "K" through dms.CallProg. On load it seeds a "FinTmp" record with the
''' customer and job card ids. CollectData then asynchronously fetches "BumperData" with that
''' record, sets BumperStage and the status label, and calls PopulateItems to fill ItemListView. The
''' add and delete handlers edit the list, and calculateTotals recomputes TotalLabel after each
''' change. Button2 copies the list rows into BumperData for "B", or into a new KlarnaData record
''' for "K", and posts them.
''' </summary>
Public Class frmSplitPyment : Inherits TalvoTia.frmDmsBase
    Private Property TypeOfFund As String
    Private Property CustomerID As String
    Private Property RegNumber As String
    Private Property JobCardId As String
    ''' <summary>
    ''' Read from BumperData field 9, value 1: 0, 1 and 2 map to label states, 5 or more skips
    ''' loading the list, and any non-zero stage locks editing.
    ''' </summary>
    Private Property BumperStage As Integer

    ''' <summary>
    ''' FundType chooses every branch; a value other than "B" or "K" leaves the label unchanged and
    ''' makes Button2 do nothing.
    ''' </summary>
    Sub New(ByVal CustId As String, ByVal RegNum As String, ByVal JobId As String, ByVal FundType As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.CustomerID = CustId
        Me.RegNumber = RegNum
        Me.JobCardId = JobId
        Me.TypeOfFund = FundType

    End Sub

    Private addItemLine As New List(Of String)

    Private Sub frmSplitPyment_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' FinTmp must be filled before CollectData runs, because it is the argument of the
        ' customer data call.
        dms.CreateRecordOnly("FinTmp")
        dms.data("FinTmp", 1, 0, 0) = CustomerID
        dms.data("FinTmp", 2, 0, 0) = JobCardId  'cf2 jobcard Id

        If TypeOfFund = "B" Then
            FinanceLabel.Text = "Bumper Finance"
            FinanceGroupBox.Visible = True
        End If
        If TypeOfFund = "K" Then
            FinanceLabel.Text = "Klarna Finance"
            FinanceGroupBox.Visible = False
        End If

        ' CollectData is an Async Sub, so Load returns before the data arrives; the stage and the
        ' list are filled in later, after the Await.
        CollectData()

    End Sub

    Private Sub PopulateItems()
        Dim i As Integer

        If BumperStage < 5 Then

            ' Fields 6, 7 and 8 run in parallel, indexed from 1, holding description, quantity and
            ' price.
            For i = 1 To dms.Dcount("BumperData", 6, 0)
                AddToList(dms.data("BumperData", 6, i, 0), dms.data("BumperData", 7, i, 0), dms.data("BumperData", 8, i, 0))
            Next

            If TypeOfFund = "B" Then
                ' Value 2 of field 9 holds the term: 3 picks the three-month option, and any other
                ' value picks four months.
                If dms.data("BumperData", 9, 2, 0) = 3 Then
                    Radio3Month.Checked = True
                Else
                    Radio4Month.Checked = True
                End If
            End If

            calculateTotals()

            ' Only stage 0 (refused) keeps add, delete and submit enabled; stages 1 to 4 lock the
            ' loaded list.
            If BumperStage <> 0 Then
                DeleteButton.Enabled = False
                AddButton.Enabled = False
                Button2.Enabled = False
            End If
        End If
    End Sub

    Private Sub AddButton_Click(sender As System.Object, e As System.EventArgs) Handles AddButton.Click
        If QuantityNumericUpDown.Value < 1 Then
            ErrorMsg("Quantity not set!")
            Return
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            ErrorMsg("Price is not numeric value!")
            Return
        End If

        ' The price text is passed unchanged, so "12" is stored as "12.00" while "12.5" stays
        ' "12.5".
        AddToList(ItemDescriptionTextBox.Text, QuantityNumericUpDown.Value, PriceTextBox.Text)
        ItemDescriptionTextBox.Text = ""
        QuantityNumericUpDown.Value = 0
        PriceTextBox.Text = ""
        calculateTotals()
    End Sub

    Private Sub AddToList(itemDesc As String, quant As Decimal, itmPrice As String)
        ' Column 0 is the description, 1 the quantity and 2 the price; calculateTotals and Button2
        ' read the columns by these indexes.
        Dim TotalLine(3) As String
        TotalLine(0) = itemDesc
        TotalLine(1) = quant
        If Not itmPrice.Contains(".") Then
            itmPrice += ".00"
        End If

        TotalLine(2) = itmPrice
        Dim itm As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(TotalLine)
        ItemListView.Items.Add(itm)
    End Sub

    Private Sub calculateTotals()
        Dim t As Double

        For Each l As ListViewItem In ItemListView.Items
            ' Example: rows with price 10.50 and quantity 2, and price 3.00 and quantity 1, give
            ' 24; ToString yields "24", and ".00" is then appended.
            t += CDbl(l.SubItems(2).Text) * CDbl(l.SubItems(1).Text)
        Next
        TotalLabel.Text = t.ToString
        If Not TotalLabel.Text.Contains(".") Then
            TotalLabel.Text += ".00"
        End If
    End Sub

    Private Sub ErrorMsg(message As String)
        DevExpress.XtraEditors.XtraMessageBox.Show(message, "Oops!", MessageBoxButtons.OK)
    End Sub


    Private Sub DeleteButton_Click(sender As System.Object, e As System.EventArgs) Handles DeleteButton.Click

        For Each itm As ListViewItem In ItemListView.SelectedItems
            ItemListView.Items.Remove(itm)
        Next

        calculateTotals()

    End Sub


    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If TypeOfFund = "B" Then
            ' Fields 6 to 8 are blanked first and then rewritten from 1 upward, in the layout that
            ' PopulateItems reads.
            dms.data("BumperData", 3, 0, 0) = JobCardId
            dms.data("BumperData", 6, 0, 0) = ""
            dms.data("BumperData", 7, 0, 0) = ""
            dms.data("BumperData", 8, 0, 0) = ""

            Dim On6 As Integer = 0
            For Each itmList As ListViewItem In ItemListView.Items
                On6 += 1
                dms.data("BumperData", 6, On6, 0) = itmList.SubItems(0).Text
                dms.data("BumperData", 7, On6, 0) = itmList.SubItems(1).Text
                dms.data("BumperData", 8, On6, 0) = itmList.SubItems(2).Text
            Next


            If Radio3Month.Checked Then
                dms.data("BumperData", 9, 0, 0) = "3"
            Else
                dms.data("BumperData", 9, 0, 0) = "4"
            End If


            dms.CreateRecordOnly("BumperRespond")
            ' A response field 1 of "1" closes the form; any other value shows field 3 as the
            ' error and leaves the form open.
            dms.record("BumperRespond") = dms.CallProg("BUMPER.POST.REQUEST", dms.record("BumperData"))

            If dms.data("BumperRespond", 1, 0, 0) = "1" Then
                Me.Close()
            Else
                ErrorMsg(dms.data("BumperRespond", 3, 0, 0))
            End If
        End If


        If TypeOfFund = "K" Then
            Dim On6 As Integer = 0

            dms.CreateRecordOnly("KlarnaData")
            ' Header fields hold branch, customer, total text and job card; per-row fields 5 to 9
            ' are indexed from 1.
            dms.data("KlarnaData", 1, 0, 0) = CStr(dmsuser.BranchNo)
            dms.data("KlarnaData", 2, 0, 0) = CustomerID
            dms.data("KlarnaData", 3, 0, 0) = TotalLabel.Text
            dms.data("KlarnaData", 4, 0, 0) = JobCardId
            For Each itmList As ListViewItem In ItemListView.Items
                On6 += 1
                dms.data("KlarnaData", 5, On6, 0) = itmList.SubItems(0).Text
                dms.data("KlarnaData", 6, On6, 0) = itmList.SubItems(1).Text
                dms.data("KlarnaData", 7, On6, 0) = itmList.SubItems(2).Text
                ' 0.2 times the unit price, not the line total, rounded to two places: price 12.50
                ' gives 2.5. Field 9 is always "20".
                dms.data("KlarnaData", 8, On6, 0) = CStr(Math.Round(CDbl(itmList.SubItems(2).Text) * 0.2, 2))
                dms.data("KlarnaData", 9, On6, 0) = "20"
            Next

            dms.CreateRecordOnly("KlarnaRespond")
            ' The response is not checked, and the form closes whatever it holds.
            dms.record("KlarnaRespond") = dms.CallProg("WIN.ADYEN.KLARNA.REQUEST", dms.record("KlarnaData"))

            Me.Close()
        End If

    End Sub

    Private Async Sub CollectData()
        dms.CreateRecordOnly("BumperData")

        ' The response replaces BumperData entirely and is read for both fund types.
        dms.record("BumperData") = Await dms.CallProgAsync("BUMPER.GET.CUSTOMER.DATA", dms.record("FinTmp"))

        If TypeOfFund = "B" Then
            ' A non-empty value 3 of field 2 is joined onto value 2 with ", ".
            If dms.data("BumperData", 2, 3, 0) <> "" Then
                dms.data("BumperData", 2, 2, 0) = dms.data("BumperData", 2, 2, 0) & ", " & dms.data("BumperData", 2, 3, 0)
            End If

            ' Stored so that the registration number travels in the record that Button2 posts.
            dms.data("BumperData", 5, 0, 0) = RegNumber
            BumperStage = dms.data("BumperData", 9, 1, 0)
            Select Case BumperStage
                Case 0  'refused bumper
                    FinanceLabel.Text = "Bumper Finance - Refused"
                    FinanceLabel.ForeColor = Color.Red
                Case 1  'waiting bumper approval
                    FinanceLabel.Text = "Bumper Finance - Waiting approval"
                    FinanceLabel.ForeColor = Color.Orange
                Case 2  'bumper is approved
                    FinanceLabel.Text = "Bumper Finance - Approved"
                    FinanceLabel.ForeColor = Color.Green
                ' Other stages keep the label text set in Load.
                Case Else
            End Select
        End If

        If TypeOfFund = "K" Then
            BumperStage = dms.data("BumperData", 9, 1, 0)
            Select Case BumperStage
                Case 0
                    FinanceLabel.Text = "Klarna Finance - Refused"
                    FinanceLabel.ForeColor = Color.Red
                Case 1
                    FinanceLabel.Text = "Klarna Finance - Waiting approval"
                    FinanceLabel.ForeColor = Color.Orange
                Case 2
                    FinanceLabel.Text = "Klarna Finance - Approved"
                    FinanceLabel.ForeColor = Color.Green
                Case Else
            End Select
        End If

        ' Runs only after the awaited response, so the list reflects the fetched data.
        PopulateItems()

    End Sub
End Class
