' Cascading lookup form for Ford fixed content jobs: picking a model, group, section, job code and
' code narrows each following lookup, using a key built from the text before the first "-" of
' earlier selections. Once a full code is built, or typed into the text box, populateData sends
' branch, code and customer to WIN.FORD.FCJ.GET and stores the reply in the FcjData record. Add
' Job is enabled only when that reply's field 1 is not "0". Add Job raises AddJobs with FcjData,
' and Create Pick List copies FcjData fields into a Request record for
' WIN.FORD.FCJ.CREATE.PICKLIST. All handlers share the dms records Data, FcjData, Request and
' Response.
Imports DorleVo
Imports TalvoTia.clsDmsHelper
Imports PrideRel
Imports PrideRel.clsDmsPickM
Imports System.Math

Partial Public Class frmFordFCJ

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Keeps the customer number that is sent with every lookup and pick-list request; the
    ''' parameterless constructor leaves it unset.
    ''' </summary>
    Public Sub New(ByVal customerNo As String)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _customerNo = customerNo
    End Sub

#Region "Data Declarations"

    ''' <summary>
    ''' Carries the whole FcjData record as it stood after the last populateData call.
    ''' </summary>
    Public Event AddJobs(ByVal JobLines As DynamicArray)

    Private _fmodel As String

    Private _fgrp As String = ""
    Private _fsct As String = ""
    Private _fjCode As String = ""
    Private _fCode As String = ""
    Private _fcj As Object = ""
    Private _customerNo As String
#End Region


    Private Sub frmFordFCJ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Sets up the FcjData and Data records before any lookup handler reads from them.
            dms.CreateRecordOnly("FcjData")
            dms.CreateRecordOnly("Data")
        Catch ex As Exception
            WriteDiagnostics("frmFordFCJ_frmFordFCJ_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles model.DmsChanged
        Try
            jobcode.Enabled = False
            code.Enabled = False
            ' Disabling job code and code here means a model change forces the user back through
            ' group and section before a code can be rebuilt.
            _fmodel = dms.get_data("Data", 5, 0, 0)
        Catch ex As Exception
            WriteDiagnostics("frmFordFCJ_fgrp_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub fgrp_DmsChanged() Handles group.DmsChanged
        Try
            section.Enabled = True
            jobcode.Enabled = False
            code.Enabled = False
            ' Only the text before the first "-" of the model item is used; for example, Data
            ' field 1 "G" and model "ABC-Focus" give the section lookup name "G.ABC".
            _fgrp = dms.get_data("Data", 1, 0, 0) + "." + model.SelectedItem.Split("-").GetValue(0)
            section.LookupItemName = _fgrp
        Catch ex As Exception
            WriteDiagnostics("frmFordFCJ_fgrp_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub section_DmsChanged() Handles section.DmsChanged
        Try
            jobcode.Enabled = True
            code.Enabled = False
            ' The section prefix goes before the dot; continuing the example, section "12-Brakes"
            ' gives "G12.ABC".
            _fsct = dms.get_data("Data", 1, 0, 0) + section.SelectedItem.Split("-").GetValue(0) + "." + model.SelectedItem.Split("-").GetValue(0)
            jobcode.LookupItemName = _fsct
        Catch ex As Exception
            WriteDiagnostics("frmFordFCJ_fsct_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub jobcode_DmsChanged() Handles jobcode.DmsChanged
        Try
            code.Enabled = True
            ' Job code "03-Pads" extends the key to "G1203.ABC" for the code lookup.
            _fjCode = dms.get_data("Data", 1, 0, 0) + section.SelectedItem.Split("-").GetValue(0) + jobcode.SelectedItem.Split("-").GetValue(0) + "." + model.SelectedItem.Split("-").GetValue(0)
            code.LookupItemName = _fjCode
        Catch ex As Exception
            WriteDiagnostics("frmFordFCJ_jobcode_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub code_DmsChanged() Handles code.DmsChanged
        Try
            ' The full code drops the model suffix, giving "G120307" for code "07-..."; that value
            ' is the one sent to the lookup.
            _fCode = dms.get_data("Data", 1, 0, 0) + section.SelectedItem.Split("-").GetValue(0) + jobcode.SelectedItem.Split("-").GetValue(0) + code.SelectedItem.Split("-").GetValue(0)
            populateData()
        Catch ex As Exception
            WriteDiagnostics("frmFordFCJ_code_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub populateData()
        Try
            dms.CreateRecordOnly("FcjData")
            dms.CreateRecordOnly("Request")
            dms.set_data("Request", 1, 0, 0, CStr(dmsuser.BranchNo))
            dms.set_data("Request", 2, 0, 0, _fCode)
            dms.set_data("Request", 3, 0, 0, _customerNo)
            dms.set_record("FcjData", dms.CallProg("WIN.FORD.FCJ.GET", dms.get_record("Request")))
            ' A field 1 of "0" marks a failed lookup and field 2 holds its message; clearing
            ' AcceptButton stops Enter from adding a job after a failure.
            If dms.get_data("FcjData", 1, 0, 0) = "0" Then
                btnAddJob.Enabled = False
                Me.AcceptButton = Nothing
                clsDmsData.DmsMsgbox("Error: " & dms.get_data("FcjData", 2, 0, 0), vbExclamation, "Ford Fixed Content Job")
            Else
                btnAddJob.Enabled = True
                Me.AcceptButton = btnAddJob
            End If
        Catch ex As Exception
            WriteDiagnostics("frmFordFCJ_populateData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAddJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddJob.Click
        ' No success check happens here; it relies on populateData leaving the button disabled
        ' after a failed lookup.
        RaiseEvent AddJobs(dms.get_record("FcjData"))
    End Sub
    Private Sub CreatePickListButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatePickListButton.Click
        Dim JobLine As Integer

        ' Request is rebuilt from scratch, and field 2, which held the code in the lookup request,
        ' is sent empty.
        dms.DeleteRecord("Request")
        dms.CreateRecordOnly("Request")
        dms.set_data("Request", 1, 0, 0, CStr(dmsuser.BranchNo))
        dms.set_data("Request", 2, 0, 0, "")
        dms.set_data("Request", 3, 0, 0, _customerNo)
        dms.set_data("Request", 4, 0, 0, dms.get_data("FcjData", 1, 0, 0)) 'JOB CODE
        dms.set_data("Request", 5, 0, 0, dmsuser.StaffNo)
        dms.set_data("Request", 6, 0, 0, dms.get_data("FcjData", 29, 0, 0))
        dms.set_data("Request", 7, 0, 0, dms.get_data("FcjData", 30, 0, 0))

        '*********  JOB  Data  *********
        If (dms.get_data("FcjData", 31, 0, 0) <> "") Then
            ' Fields 31 and 32 are paired value by value into sub-values 1 and 2 of Request field
            ' 8. The loop count comes from field 31 only, so any extra values in field 32 are not
            ' sent.
            For JobLine = 1 To dms.get_Dcount("FcjData", 31, 0)
                dms.set_data("Request", 8, JobLine, 1, dms.get_data("FcjData", 31, JobLine, 0))
                dms.set_data("Request", 8, JobLine, 2, dms.get_data("FcjData", 32, JobLine, 0))
            Next
        End If
        '*********  PART  Data  *********
        dms.set_data("Request", 9, 0, 0, dms.get_data("FcjData", 25, 0, 0))
        dms.set_data("Request", 10, 0, 0, dms.get_data("FcjData", 26, 0, 0))
        If (dms.get_data("FcjData", 27, 0, 0) <> "") Then
            ' Parts follow the same pairing: fields 27 and 28 go into Request field 11, counted by
            ' field 27.
            For JobLine = 1 To dms.get_Dcount("FcjData", 27, 0)
                dms.set_data("Request", 11, JobLine, 1, dms.get_data("FcjData", 27, JobLine, 0))
                dms.set_data("Request", 11, JobLine, 2, dms.get_data("FcjData", 28, JobLine, 0))
            Next
        End If
        '*********  FLUID  Data  *********
        dms.set_data("Request", 12, 0, 0, dms.get_data("FcjData", 16, 0, 0))
        dms.set_data("Request", 13, 0, 0, dms.get_data("FcjData", 33, 0, 0))

        dms.CreateRecordOnly("Response")
        dms.set_record("Response", dms.CallProg("WIN.FORD.FCJ.CREATE.PICKLIST", dms.get_record("Request")))
        ' A "0" in field 1 means failure. On success the button is hidden so the same pick list
        ' cannot be requested again from this form.
        If dms.get_data("Response", 1, 0, 0) = "0" Then
            clsDmsData.DmsMsgbox("Error: " & dms.get_data("Response", 2, 0, 0), vbExclamation, "Ford Fixed Content Job - Create Pick List")
        Else
            clsDmsData.DmsMsgbox("Message: " & dms.get_data("Response", 2, 0, 0), vbExclamation, "Ford Fixed Content Job - Create Pick List")
            CreatePickListButton.Visible = False
        End If
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        ' Lets the user type a full code and skip the cascade; the text is used exactly as
        ' entered.
        _fCode = Me.FCJCodeTextBox.Text
        populateData()
    End Sub
End Class
