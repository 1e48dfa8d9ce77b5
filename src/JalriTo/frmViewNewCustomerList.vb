''' <summary>
''' A form that shows customer reports produced by named server programs, run through the shared dms
''' object, and opens a customer view when a report row is picked. Load builds the "Parameter",
''' "rep" and "experian" records, which later handlers reuse. Load also fills the CleansingData list
''' from "experian". DmsButton3 depends on that: it reads "experian" at the list's selected
''' position. Toolbar items set CustomerUpdatesSelect and then trigger DmsButton1, so the flag
''' decides which report DmsButton1 runs.
''' </summary>
Public Class frmViewNewCustomerList
    Dim ArchiveReportSelect = False
    ''' <summary>
    ''' True makes DmsButton1 run the new-customers report and False makes it run the archiving
    ''' report. It starts True, so a plain click shows new customers.
    ''' </summary>
    Dim CustomerUpdatesSelect = True
    ''' <summary>
    ''' Created on first use in btnDataCleansing_ItemClick and then kept, so the tab page hosts only
    ''' one instance.
    ''' </summary>
    Dim frmCustomerDataCleansing As frmCustomerDataCleansing

    Private Sub frmViewNewCustomerList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Builds the "Parameter" record that DmsButton1_Click passes to both customer reports.
            dms.createrecord("Parameter", "Parameters", "junk", DorleVo.clsDmsData.ReadAction.SecurityCheck)

            dms.CreateRecordOnly("rep")
            dms.CreateRecordOnly("experian")
            dms.set_data("experian", 1, 0, 0, 1)
            ' The "experian" record, with field 1 set to 1, is sent to EXPERIAN.REPORT, and the
            ' returned record replaces it.
            dms.set_record("experian", dms.CallProg("EXPERIAN.REPORT", dms.get_record("experian")))
            ' List item k comes from position k+1 of field 2. DmsButton3_Click relies on this to
            ' read field 1 at the same position.
            For i = 1 To dms.Dcount("experian", 0, 0)
                CleansingData.Items.Add(dms.get_data("experian", i, 2, 0))
            Next
            ' Selecting the first item gives DmsButton3_Click a valid index. With no items,
            ' SelectedIndex stays -1, so position 0 would be read.
            If CleansingData.Items.Count > 0 Then
                CleansingData.SelectedIndex = 0
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmViewNewCustomerList.frmViewNewCustomerList_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblCustomers_RowSelected(RowNo As Integer) Handles CustRep.RowSelected
        Try
            ' Column 10 holds status text. Only "Deleted" opens the modal deleted-customer dialog,
            ' which is disposed once closed. Any other value opens the normal customer display.
            If CustRep.Item(RowNo, 10) = "Deleted" Then
                Dim CustId As String = CustRep.Item(RowNo, 0)
                Dim frmViewCustomer As New frmViewDeletedCustomer(CustId)
                frmViewCustomer.ShowDialog()
                frmViewCustomer.Dispose()
            Else
                Dim CustId As String = CustRep.Item(RowNo, 0)
                Dim SelectedCustomer As New Customer
                SelectedCustomer.DisplayCustomer(CustId, True, "")
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmViewNewCustomerList.tblCustomers_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DataClReport_RowSelected(RowNo As Integer) Handles DataClReport.RowSelected
        Try
            ' In this grid, column 10 is converted with CBool. A value that is not boolean throws,
            ' the error is logged and nothing opens.
            Dim deleted As Boolean = CBool(DataClReport.Item(RowNo, 10))
            If CusRadio.Checked And deleted = True Then
                Dim CustId As String = DataClReport.Item(RowNo, 0)
                Dim frmViewCustomer As New frmViewDeletedCustomer(CustId)
                frmViewCustomer.ShowDialog()
                frmViewCustomer.Dispose()
            End If
            If CusRadio.Checked And deleted = False Then
                Dim CustId As String = DataClReport.Item(RowNo, 0)
                Dim SelectedCustomer As New Customer
                SelectedCustomer.DisplayCustomer(CustId, True, "")
            End If
            ' In vehicle mode, column 0 is cut at the first dot before display. For example,
            ' "123.4" becomes "123".
            If VehRadio.Checked Then
                Dim Vclass As String = DataClReport.Item(RowNo, 0)
                Dim SelectedCustomer As New Customer
                Vclass = Vclass.Split("."c)(0)
                SelectedCustomer.DisplayCustomer(Vclass, True, "")
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmViewNewCustomerList.tblCustomers_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click_1(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Try
            Dim m As Integer
            If CusRadio.Checked = True Then
                m = 1
            Else
                m = 2
            End If
            ' Field 3 of "rep" carries the mode: 1 for customers, 2 otherwise.
            dms.set_data("rep", 3, 0, 0, m)
            DataClReport.PopulateCallAsync("DATA.CLEANSING.REPORT", dms.get_record("rep"), False)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmViewNewCustomerList.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            If CustomerUpdatesSelect Then
                CustRep.PopulateCallAsync("WIN.VIEW.NEW.CUSTOMERS", dms.get_record("Parameter"), False)
            Else
                CustRep.PopulateCallAsync("WIN.GDPR.DATA.ARCHIVING.REPORT", dms.get_record("Parameter"), False)
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmViewNewCustomerList.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub DmsButton3_Click(sender As Object, e As EventArgs) Handles DmsButton3.Click
        Try
            DatClenRep.ClearReport()
            Dim m As Integer
            If CusRadExp.Checked = True Then
                m = 1
            Else
                m = 2
            End If
            ' "tmp" is rebuilt on every click. Field 1 is 2, value 1 of field 2 is the "experian"
            ' field 1 entry at the selected position (index 0 reads position 1), and value 2 is
            ' the mode m.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, 2)
            dms.set_data("tmp", 2, 1, 0, dms.get_data("experian", CleansingData.SelectedIndex + 1, 1, 0))
            dms.set_data("tmp", 2, 2, 0, m)
            DatClenRep.PopulateCallAsync("EXPERIAN.REPORT", dms.get_record("tmp"), False)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmViewNewCustomerList.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DatClenRep_RowSelected(RowNo As Integer) Handles DatClenRep.RowSelected
        Try
            ' The two radio checks are separate ifs, so each one is tested on every row pick.
            If CusRadExp.Checked Then
                Dim CustId As String = DatClenRep.Item(RowNo, 0)
                Dim SelectedCustomer As New Customer
                SelectedCustomer.DisplayCustomer(CustId, True, "")
            End If

            If VehRadExp.Checked Then
                Dim Vclass As String = DatClenRep.Item(RowNo, 0)
                Dim SelectedCustomer As New Customer
                Vclass = Vclass.Split("."c)(0)
                SelectedCustomer.DisplayCustomer(Vclass, True, "")
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmViewNewCustomerList.tblCustomers_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Switches to the archiving report and runs it through the DmsButton1 click handler.
        ArchiveReportSelect = True
        CustomerUpdatesSelect = False
        DmsButton1.PerformClick()
    End Sub

    Private Sub btnDataCleansing_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDataCleansing.ItemClick
        TabPane1.SelectedPage = TabNavigationPage4
        ' Only the first click creates and embeds the form. Later clicks just switch to its tab.
        If IsNothing(frmCustomerDataCleansing) Then
            frmCustomerDataCleansing = New frmCustomerDataCleansing
            frmCustomerDataCleansing.MakeContained(TabNavigationPage4)
        End If
    End Sub

    Private Sub btnCustomerRecordsReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCustomerRecordsReport.ItemClick
        ' Returns to the new-customers report and reruns it.
        TabPane1.SelectedPage = TabNavigationPage1
        ArchiveReportSelect = False
        CustomerUpdatesSelect = True
        DmsButton1.PerformClick()
    End Sub

    Private Sub CustRep_Load(sender As Object, e As EventArgs) Handles CustRep.Load
    End Sub

    Private Sub btnSetupArchiving_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSetupArchiving.ItemClick
        Dim ArchiveSetup As New frmCustomerDataArchiving
        ' The setup form is modal and is disposed after it closes.
        ArchiveSetup.ShowDialog()
        ArchiveSetup.Dispose()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Me.Close()
    End Sub
End Class
