' Confirms booking a parts invoice to a job card. The constructor places the invoice in the shared
' dms record store, fetches the job card named by invoice field 26 through a server program, and
' sets a PrintPickNote flag. On load, the form cancels and blanks invoice field 26 when the job
' status is past 7, or when the job belongs to another company and the user declines. Confirm may
' record a pre-pick check, and callers then read PrePickBoxNo and PrintPickNote.
Imports PrideRel
Imports TalvoTia
Imports DorleVo
Imports PrilaTec
Imports Navigator.Core.Common
Public Class frmConfirmJob
    Inherits TalvoTia.frmDmsBase

    Private Const _CLSID As String = "DmsParts.frmConfirmJob.vb"

    Private jl As DmsJobList

    Public Sub New(ByVal PartsInvoice As DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("PartsInvoice")
        dms.record("PartsInvoice") = PartsInvoice
        dms.CreateRecordOnly("Jobcard")
        ' Only the key is set here; WIN.WORKS.SCREEN.DATA fills the rest of the job card from it.
        dms.data("Jobcard", 1) = dms.data("PartsInvoice", 26)
        dms.record("Jobcard") = dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.record("Jobcard"))
        dms.CreateRecordOnly("PrintPickNote")

        ' Stored as 1 or 0 so the PrintPickNote property can later compare it with the string "1".
        If (dms.datanumeric("Jobcard", 16, 1) > clsDmsData.Date) Then
            dms.data("PrintPickNote", 1) = 1
        Else
            dms.data("PrintPickNote", 1) = 0
        End If

    End Sub

    Private Sub frmConfirmJob_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If dms.datanumeric("Jobcard", 51, 2) > 7 Then
                clsDmsData.DmsMsgbox("Job is complete, cannot book parts to job!", MsgBoxStyle.Exclamation)
                dms.data("PartsInvoice", 26) = ""
                MyClass.DialogResult = DialogResult.Cancel
                MyClass.Close()
                Exit Sub
            End If

            ' A blank company on the job card skips this prompt.
            If dms.data("Jobcard", 51, 5) <> TalvoTia.frmDmsBase.dmsuser.CompanyNo AndAlso dms.data("JobCard", 51, 5) <> "" Then
                If clsDmsData.DmsMsgbox("Job is in another company. Continue?", MsgBoxStyle.YesNo, "Job is different company") = vbNo Then
                    dms.data("PartsInvoice", 26) = ""
                    MyClass.DialogResult = DialogResult.Cancel
                    MyClass.Close()
                    Exit Sub
                End If
            End If

            jl = New DmsJobList
            jl.DmsDataControl = dms

            Me.DmsJobList1.Location = New System.Drawing.Point(16, 168)
            Me.DmsJobList1.Name = "DmsJobList1"
            Me.DmsJobList1.RecordName = "Jobcard"
            Me.DmsJobList1.Size = New System.Drawing.Size(820, 190)
            Me.DmsJobList1.TabIndex = 9
            Me.DmsJobList1.TabStop = False
            Me.DmsJobList1.TechniciansOnly = True
        Catch ex As Exception
            WriteDiagnostics("frmConfirmJob_frmConfirmJob_Load - Error: " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Both buttons share this handler: only Confirm writes the pre-pick, and either button closes
    ''' the form.
    ''' </summary>
    Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnCancel.Click, btnConfirm.Click

        If sender Is btnConfirm Then updatePrePick()
        MyClass.Close()

    End Sub

    Private Sub updatePrePick()
        If PrePickCheckBox.Checked Then
            dms.CreateRecordOnly("tmp2")
            ' Job card field 47 goes with the user's staff number to the pre-pick update.
            dms.data("tmp2", 1) = dms.data("Jobcard", 47)
            dms.data("tmp2", 2) = dmsuser.StaffNo()
            dms.CallProg("WIN.WORKS.UPDATE.PREPICK.CHECKED", dms.record("tmp2"))
        End If
    End Sub

    Public ReadOnly Property PrePickBoxNo() As String
        Get
            PrePickBoxNo = dms.data("Jobcard", 131)
        End Get
    End Property

    Public ReadOnly Property PrintPickNote() As Boolean
        Get
            ' Any stored value other than "1" gives False.
            PrintPickNote = If(dms.data("PrintPickNote", 1) = "1", True, False)
        End Get
    End Property

End Class
