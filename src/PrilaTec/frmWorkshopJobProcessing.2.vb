' Prepares the workshop job form for one job number and adjusts its controls from job card and
' licence data. The constructor stores the job number and passes it to the job list control. The
' remaining routines enable the category lookup only when the job card has a category, show the
' signing button when licensed, and append bodyshop statuses to the status control's lists.
Imports PrideRel
Imports DevExpress.XtraTab
Imports DmsManufacturerInterfaces
Imports System.ComponentModel

Partial Public Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase

#Region "Controls"
#End Region

#Region "Private Vars"
    Private _tabsAdded As Boolean = False
    Private _populatedParts As Boolean = False
    Private _populatedServiceHistory As Boolean = False
    Private _locanCar() As String = {}
    Private _loanCarDateTime() As String = {}
    Private _motCompleted As Boolean = False
    Private WithEvents ManInterfaces As New Interfaces
    Private _vhcIndex As New Dictionary(Of Integer, Integer)
    Private saved As Boolean = False
    Private FilterNotes As Boolean = False


#End Region

#Region "Form Events"

#Region "Load"
    Public Sub New(ByVal Jobno As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _jobNo = Jobno
        Me.AcceptButton = DmsButton1
        ' Runs after _jobNo is assigned, so the job list control receives the constructor's job
        ' number.
        DmsJobList4.JobNo = _jobNo
    End Sub

    Public Sub myShowDialog()
        ShowDialog()
    End Sub

    Private Sub setVehicleCategory()
        ' An empty category disables the lookup; any other value enables it.
        If dms.get_data("Jobcard", Jobcard.fld.Category, 0, 0) = "" Then
            DmsLookup1.Enabled = False
        Else
            DmsLookup1.Enabled = True
        End If
    End Sub


    Private Sub SetSignableButtonVisibility()
        Dim hasSignable As Object = dms.hasLicence("SIGNABLE")
        ' The button is only ever made visible here, never hidden.
        If hasSignable Then
            BtnEmailJobcardToSign.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If
    End Sub

    Private Sub PopulateBodyshopStatus()
        Try
            ' Ensure the in-memory DB has the record definition
            dms.CreateRecordOnly("ExtraBodyshopStatus")
            ' The record must exist before set_record can fill it.
            dms.set_record("ExtraBodyshopStatus", JobCard.getExtraBodyshopStatus())

            Dim Maxvalues As Integer = dms.get_Dcount("ExtraBodyshopStatus", 1, 0)
            Dim originalCount As Integer = txtStatusWipBodyshop.Description.Length

            ' Copies keep the existing entries first; for example, 3 existing plus 2 bodyshop rows
            ' give 5 entries, with bodyshop items at indexes 3 and 4.
            Dim return_values As New List(Of String)(txtStatusWipBodyshop.Description)
            Dim return_codes As New List(Of String)(txtStatusWipBodyshop.Value)

            ' iterate through and add all values and codes to the end of the list
            For i As Integer = 0 To Maxvalues - 1
                ' Rows are read one-based, hence i + 1; field 1 gives the description and field 2
                ' the code, keeping both lists aligned.
                return_values.Add(dms.get_data("ExtraBodyshopStatus", 1, i + 1, 0))
                return_codes.Add(dms.get_data("ExtraBodyshopStatus", 2, i + 1, 0))
            Next

            ' Both arrays are replaced only here, so an exception earlier leaves the control's
            ' original lists unchanged.
            txtStatusWipBodyshop.Description = return_values.ToArray()
            txtStatusWipBodyshop.Value = return_codes.ToArray()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_PopulateStatus - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#End Region

End Class
