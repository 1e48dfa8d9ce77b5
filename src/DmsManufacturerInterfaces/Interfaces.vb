' Connects manufacturer-specific screens to a dealer management system. A small class opens a
' setup dialog. The main class keeps one shared clsDmsData object. Each public method loads the
' caller's job card or customer vehicle record into it, then checks the user's licences and the
' record's make text to choose which manufacturer forms to show. The tab builders place those
' forms in DevExpress tab pages, and the forms' events are passed on through this class's own
' public events, so callers must subscribe to receive job lines and record updates.
Imports DevExpress.XtraTab
Imports DorleVo.clsDmsData

Public Class ids
    Private Sub WriteDiagnostics(ex As String)

    End Sub

    ''' <summary>
    ''' Shows the setup dialog modally, then disposes it; any exception from creating or showing the
    ''' dialog is passed to WriteDiagnostics with an ids_setup prefix.
    ''' </summary>
    Public Sub setup()
        Try
            Dim frm As New frmIdsSetup
            frm.ShowDialog()
            ' Failures in Dispose are swallowed, and the reference is cleared in Finally either
            ' way.
            Try
                frm.Dispose()
            Catch
            Finally
                frm = Nothing
            End Try
        Catch ex As Exception
            WriteDiagnostics("ids_setup - Error: " & ex.Message)
        End Try
    End Sub

End Class

Public Class Interfaces
    ''' <summary>
    ''' One instance shared by all methods; each method calls CreateRecordOnly and set_record before
    ''' reading fields, so reads see the record passed in by the current call.
    ''' </summary>
    Private dms2 As New DorleVo.clsDmsData

    ''' <summary>
    ''' Raised through AddJobLine when a hosted Mitsubishi, Renault or Ford labour-code form raises
    ''' its own AddJob.
    ''' </summary>
    Public Event AddJob(JobCode As String, JobTime As String, JobDescription As String)

    Private Sub WriteDiagnostics(ex As String)

    End Sub

    ''' <summary>
    ''' Declared without a return type, so it returns Object, and always Nothing; the modal export
    ''' form does the work.
    ''' </summary>
    Public Function exportStockOrder(StockOrderRef As String)
        Dim frm As New frmExportStockOrder(StockOrderRef)
        frm.ShowDialog()
        Try
            frm.Dispose()
        Catch
        Finally
            frm = Nothing
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Resolves the vehicle make from the job card and opens the matching warranty-cost form
    ''' modally, returning that form's edited job card; with no match it returns the job card held
    ''' in dms2, and on an outer error it returns Nothing.
    ''' </summary>
    Public Function ServiceWarrantyCostJobLine(Jobcard As PrideRel.DynamicArray, RequestNo As Integer, SubLine As Integer) As PrideRel.DynamicArray
        Try
            Dim usr As New DmsObjects.User()
            dms2.CreateRecordOnly("JobCard")
            dms2.set_record("JobCard", Jobcard)

            ' Change the screen depending on the Manufacturer

            dms2.createrecord("Makes", "MODEL.DATA", "MAKES", ReadAction.CreateOnly)

            Dim cmc As String
            Try
                ' If job card field 42 is "12.3", the text before the first dot gives 12, which
                ' becomes the third argument to get_data on Makes field 1. A parse or lookup
                ' failure leaves cmc empty, and an empty cmc matches no make below.
                cmc = dms2.get_data("Makes", 1, Integer.Parse(dms2.get_data("JobCard", 42, 0, 0).Split(".")(0)), 0).ToUpper()
            Catch ex As Exception
                cmc = String.Empty
            End Try
            Try
                ' Removes only one leading asterisk, so "*RENAULT" becomes "RENAULT".
                If cmc.StartsWith("*") Then
                    cmc = cmc.Remove(0, 1)

                End If
            Catch

            End Try

            ' Mitsubishi

            Try

                ' And does not short-circuit, so HasLicence runs even when the make does not
                ' match. Exceptions here are swallowed, which lets the Renault check still run.
                If usr.HasLicence("Mitsubishi") And cmc.IndexOf("MITSUBISHI") >= 0 Then

                    ' Using disposes the form even though the method returns from inside the
                    ' block.
                    Using frm As New frmMitsubishiCostWarrantyJobLine(Jobcard, RequestNo, SubLine)

                        frm.ShowDialog()
                        Return frm.JobCard()

                    End Using

                End If

            Catch

            End Try

            Try
                ' Reached only if the Mitsubishi branch did not return; "DACIA" goes to the
                ' Renault form too.
                If usr.HasLicence("Renault") And (cmc.IndexOf("RENAULT") >= 0 Or cmc.IndexOf("DACIA") >= 0) Then

                    Using frm As New frmRenaultWarrantyCostJobLine(Jobcard, RequestNo, SubLine)
                        frm.ShowDialog()
                        Return frm.JobCard

                    End Using

                End If

            Catch ex As Exception

            End Try

            ' Fallback when no manufacturer form matched or when a form threw inside its swallowed
            ' Try.
            Return dms2.get_record("JobCard")

        Catch ex As Exception
            WriteDiagnostics("Interfaces_ServiceWarrantyCostJobLine - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Unlike the job card methods, this adds the Renault tab on the licence alone, with no make
    ''' test.
    ''' </summary>
    Public Function CustomerVehicleTabs(CustomerVehicle As PrideRel.DynamicArray) As XtraTabPage()

        ' Starts with one untitled placeholder page; AddTab fills it first and grows the array
        ' only on later calls.
        Dim msp(0) As XtraTabPage

        msp(0) = New XtraTabPage
        dms2.CreateRecordOnly("CustomerVehicle")
        dms2.set_record("CustomerVehicle", CustomerVehicle)
        Dim usr As New DmsObjects.User()
        If usr.HasLicence("Renault") Then
            Dim frm As New frmRenaultCustomerVehicle(dms2.get_record("CustomerVehicle"))
            AddHandler frm.UpdateCustomerVehicle, AddressOf UpdateCustomerVehicleData
            AddFormToTab(AddTab(msp, "Renault Details"), frm)
        End If

        ' Returns Nothing when no tab was added, so callers must check for Nothing rather than for
        ' an empty array.
        If msp.Length = 1 And msp(0).Text = "" Then

            Return Nothing

        End If

        Return msp
    End Function

    Public Function ServiceReceptionTabs(JobCard As PrideRel.DynamicArray) As XtraTabPage()

        Dim msp(0) As XtraTabPage

        msp(0) = New XtraTabPage

        dms2.CreateRecordOnly("JobCard")
        dms2.set_record("JobCard", JobCard)

        Dim usr As New DmsObjects.User()

        If usr.HasLicence("Renault") Then
            ' Field 46 is uppercased and prefix-tested here, while the Fiat check below tests
            ' whether the text contains the name anywhere, so "ALFA ROMEO" matches only there.
            If dms2.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("RENAULT") Or dms2.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("DACIA") Then
                Dim frm As New frmRenaultReception(dms2.get_record("JobCard"))
                AddHandler frm.UpdateJobCard, AddressOf UpdateJobCardData
                AddFormToTab(AddTab(msp, "Renault Details"), frm)
            End If
        End If

        If usr.HasLicence("Volkswagen") Then
            If dms2.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("VOLK") Or dms2.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("AUD") Or dms2.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("SEAT") Or dms2.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("SKOD") Or dms2.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("CUP") Then
                Dim frm As New frmVolksWagenReception(dms2.get_record("JobCard"))
                AddHandler frm.UpdateJobCardData, AddressOf UpdateJobCardData
                AddFormToTab(AddTab(msp, "VW Service Event"), frm)
            End If
        End If

        Try
            ' Any failure in this block skips the Fiat tab silently. This form gets the caller's
            ' JobCard argument rather than dms2.get_record.
            If usr.HasLicence("Fiat") And (dms2.get_data("JobCard", 46, 0, 0).ToUpper.IndexOf("FIAT") >= 0 Or dms2.get_data("JobCard", 46, 0, 0).ToUpper.IndexOf("ALFA") >= 0 Or dms2.get_data("JobCard", 46, 0, 0).ToUpper.IndexOf("CHRYSLER") >= 0 Or dms2.get_data("JobCard", 46, 0, 0).ToUpper.IndexOf("JEEP") >= 0) Then
                Dim FGAReception As New frmFGAReception(JobCard)
                AddHandler FGAReception.UpdateJobCardData, AddressOf UpdateJobCardData
                AddFormToTab(AddTab(msp, "Fiat Group"), FGAReception)
            End If

        Catch

        End Try

        If msp.Length = 1 And msp(0).Text = "" Then

            Return Nothing

        End If

        Return msp
    End Function

    ''' <summary>
    ''' Passes on changes reported by the Renault customer vehicle form.
    ''' </summary>
    Public Event UpdateCustomerVehicle(amc As String, vmc As String, data As String)

    Private Sub UpdateCustomerVehicleData(amc As String, vmc As String, data As String)
        RaiseEvent UpdateCustomerVehicle(amc, vmc, data)
    End Sub

    ''' <summary>
    ''' Mitsubishi and all three Ford tabs depend only on licences; the Renault jobs tab also needs
    ''' a Renault or Dacia make and a value in field 137.
    ''' </summary>
    Public Function ServiceJobPageTabs(jobcard As PrideRel.DynamicArray) As XtraTabPage()


        Dim msp(0) As XtraTabPage

        msp(0) = New XtraTabPage

        dms2.CreateRecordOnly("JobCard")
        dms2.set_record("JobCard", jobcard)

        Dim usr As New DmsObjects.User()
        ' MITSUBISHI
        If usr.HasLicence("Mitsubishi") Then
            Dim frm As New frmMitsubishiMenuPricing
            AddHandler frm.AddJob, AddressOf AddJobLine
            AddFormToTab(AddTab(msp, "Mitsubishi SMP"), frm)
        End If

        ' RENAULT
        If usr.HasLicence("Renault") Then
            ' When field 137 value 1 is empty for a Renault or Dacia vehicle, it is fetched
            ' through Renault.BvmCheck with a wait message shown.
            If dms2.get_data("JobCard", 137, 1, 0) = "" And (dms2.get_data("JobCard", 46, 0, 0).ToUpper.IndexOf("RENAULT") <> -1 Or dms2.get_data("JobCard", 46, 0, 0).ToUpper.IndexOf("DACIA") <> -1) Then
                dms2.PleaseWait("Retrieving Type & Fab Code from Renault.")
                Dim apx As New Renault
                apx.Jobcard = dms2.get_record("JobCard")
                Try
                    ' A BvmCheck failure is ignored; the job card is still written back and the
                    ' wait message cleared.
                    apx.BvmCheck()
                Catch

                End Try
                dms2.set_record("JobCard", apx.Jobcard)
                dms2.PleaseWaitClear()
            End If
            ' Checked again after the possible fetch, so the tab appears only if the field now has
            ' a value.
            If dms2.get_data("JobCard", 137, 1, 0) <> "" Then
                Dim frm As New frmRenaultJobs(dms2.get_data("JobCard", 137, 1, 0))

                AddHandler frm.AddJob, AddressOf AddJobLine
                AddFormToTab(AddTab(msp, "Renault Jobs"), frm)
            End If

        End If

        If usr.HasLicence("Ford") Then

            ' The fixed-content and labour-code forms get field 1 value 1; the VIN menu form gets
            ' field 133 and field 1 value 0.
            Dim fcj As New frmFordFCJ(dms2.get_data("JobCard", 1, 1, 0))
            AddHandler fcj.AddJobs, AddressOf AddJobLines
            AddFormToTab(AddTab(msp, "Ford Fixed Content Job"), fcj)
            Dim flc As New frmFordLabourCodes(dms2.get_data("JobCard", 1, 1, 0))
            AddHandler flc.AddJob, AddressOf AddJobLine
            AddFormToTab(AddTab(msp, "Ford Labour Codes"), flc)

            Dim vlm As New frmFordVLM(dms2.get_data("JobCard", 133, 0, 0), dms2.get_data("JobCard", 1, 0, 0))
            AddHandler vlm.AddJobVLM, AddressOf AddJobLineVLM
            AddFormToTab(AddTab(msp, "Ford Vin Level Menu"), vlm)
        End If

        If msp.Length = 1 And msp(0).Text = "" Then

            Return Nothing

        End If

        Return msp

    End Function

    ''' <summary>
    ''' Builds the clock-off tabs; only the Renault CF code page exists, shown for Renault or Dacia
    ''' makes.
    ''' </summary>
    Public Function ServiceClockOffTabs(jobcard As PrideRel.DynamicArray) As XtraTabPage()

        Dim msp(0) As XtraTabPage

        msp(0) = New XtraTabPage

        dms2.CreateRecordOnly("JobCard")
        dms2.set_record("JobCard", jobcard)

        Dim usr As New DmsObjects.User()

        If usr.HasLicence("Renault") Then
            If dms2.get_data("JobCard", 46, 0, 0).ToUpper.IndexOf("RENAULT") >= 0 Or dms2.get_data("JobCard", 46, 0, 0).ToUpper.IndexOf("DACIA") >= 0 Then
                Dim frm As New frmRenaultClockOff(dms2.get_record("JobCard"))
                AddHandler frm.UpdateJobCard, AddressOf UpdateJobCardData
                AddFormToTab(AddTab(msp, "Renault CF Code"), frm)
            End If
        End If

        If msp.Length = 1 And msp(0).Text = "" Then

            Return Nothing

        End If

        Return msp
    End Function

    ''' <summary>
    ''' Passes on job card changes from the reception and clock-off forms.
    ''' </summary>
    Public Event UpdateJobCard(Amc As String, Data As String)

    Private Sub UpdateJobCardData(Amc As String, Data As String)
        RaiseEvent UpdateJobCard(Amc, Data)
    End Sub


    Public Event AddJobVLM(JobCode As String, JobTime As String, JobDescription As String, jobLine As Integer)


    ''' <summary>
    ''' ByRef lets ReDim replace the caller's array. First call with a blank tabs(0): only the
    ''' heading is set and the length stays 1. Next call: ReDim Preserve tabs(1) makes the length 2,
    ''' and the new page at index 1 gets the heading.
    ''' </summary>
    Private Shared Function AddTab(ByRef tabs() As XtraTabPage, TabHeading As String) As XtraTabPage

        If tabs(0).Text <> "" Then
            ReDim Preserve tabs(tabs.Length)
            tabs(tabs.Length - 1) = New XtraTabPage
        End If
        tabs(tabs.Length - 1).Text = TabHeading
        Return tabs(tabs.Length - 1)
    End Function

    ''' <summary>
    ''' TopLevel must be False before a form can be added to another control's Controls collection;
    ''' Fill docking makes the form resize with the tab.
    ''' </summary>
    Private Shared Sub AddFormToTab(tab As XtraTabPage, frm As TalvoTia.frmDmsBase)
        frm.TopLevel = False
        frm.Dock = Windows.Forms.DockStyle.Fill
        frm.Show()
        tab.Controls.Add(frm)
    End Sub

    Private Sub AddJobLine(JobCode As String, jobtime As String, jobdesc As String)
        RaiseEvent AddJob(JobCode, jobtime, jobdesc)
    End Sub


    Private Sub AddJobLineVLM(JobCode As String, jobtime As String, jobdesc As String, numLine As Integer)
        RaiseEvent AddJobVLM(JobCode, jobtime, jobdesc, numLine)
    End Sub

    Public Event AddJobs(JobLines As PrideRel.DynamicArray)

    ''' <summary>
    ''' Passes on the whole job-line array raised by the Ford fixed-content job form.
    ''' </summary>
    Private Sub AddJobLines(JobLines As PrideRel.DynamicArray)
        RaiseEvent AddJobs(JobLines)
    End Sub
End Class
