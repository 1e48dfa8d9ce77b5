' Lists this branch's demo vehicles from the demo web service and lets the user delete one, or add
' one through frmGarsatroEditVehicle. On load it reads the branch's GARSATRO.LOGIN parameters and
' stops if field 3 is empty. Otherwise it downloads the make/model and colour tables, hands each
' reply to a DMS program, then fills DmsTable1 with the vehicle list. Each service call takes
' login fields 1 and 2 as its first two arguments. Each reply goes into the shared "XmlString"
' record, so every step overwrites the previous reply. A row click stores the row number used by
' delete, and both delete and add reload the list and disable delete again.
Imports System.Xml
Imports Extensions.DictionaryExtensions
Imports Newtonsoft.Json

Public Class frmeGMDemoSetup
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

    Private XmlMakeModelList As XmlDocument

    ''' <summary>
    ''' Set only by the row click handler, which is also the only place that enables btnDelete.
    ''' </summary>
    Private _CurrentRow As Integer

    Private Sub frmeGMDemoSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            dms.createrecord("GarsatroLogin", "PARAMETERS", "GARSATRO.LOGIN." & TalvoTia.frmDmsBase.dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Exact)

            ' A blank field 3 means the branch has no setup, so the form cancels and closes before
            ' any service call is made.
            If dms.get_data("GarsatroLogin", 3, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("e-Goodmanners not set-up!", MsgBoxStyle.Exclamation, "e-GM Not setup")
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                Me.Close()
                Exit Sub
            End If

            ' Each of these steps catches its own errors, so if one download fails the next still
            ' runs.
            LoadMakeModelList()
            LoadColours()
            LoadVehicles()

        Catch ex As Exception
            WriteDiagnostics("frmeGMDemoSetup_frmeGMDemoSetup_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub LoadMakeModelList()
        Try
            dms.PleaseWait("Downloading Make/Model Table")

            Dim svc As New com.bribetor.demowebservice.egmdemologv2Service

            dms.CreateRecordOnly("XmlString")
            dms.get_record("XmlString").StringVal = svc.getmakemodel(dms.get_data("GarsatroLogin", 1, 0, 0), dms.get_data("GarsatroLogin", 2, 0, 0), "")

            ' The reply is only passed to the DMS program here; nothing on this form displays it.
            dms.CallProg("WIN.GARSATRO.LOAD.MAKE.MODELS", dms.get_record("XmlString"))


            dms.PleaseWaitClear()

        Catch ex As Exception
            ' The wait message is also cleared on failure, so it never stays on screen after an
            ' exception.
            dms.PleaseWaitClear()
            WriteDiagnostics("frmeGMDemoSetup_LoadMakeModelList - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub LoadColours()
        Try
            dms.PleaseWait("Downloading Colours Table")

            Dim svc As New com.bribetor.demowebservice.egmdemologv2Service

            dms.CreateRecordOnly("XmlString")
            dms.get_record("XmlString").StringVal = svc.getcolours(dms.get_data("GarsatroLogin", 1, 0, 0), dms.get_data("GarsatroLogin", 2, 0, 0))

            dms.CallProg("WIN.GARSATRO.LOAD.COLOURS", dms.get_record("XmlString"))

            dms.PleaseWaitClear()
        Catch ex As Exception
            dms.PleaseWaitClear()
            WriteDiagnostics("frmeGMDemoSetup_LoadColours - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub LoadVehicles()
        Try
            dms.PleaseWait("Loading Vehicle List")

            Dim svc As New com.bribetor.demowebservice.egmdemologv2Service

            dms.CreateRecordOnly("XmlString")
            dms.get_record("XmlString").StringVal = svc.getdemovehicles(dms.get_data("GarsatroLogin", 1, 0, 0), dms.get_data("GarsatroLogin", 2, 0, 0))

            ' Unlike the two table downloads, this reply fills the grid the user sees.
            Me.DmsTable1.PopulateCall("WIN.GARSATRO.DISPLAY.DEMOS", dms.get_record("XmlString"))


            dms.PleaseWaitClear()
        Catch ex As Exception
            dms.PleaseWaitClear()
            WriteDiagnostics("frmeGMDemoSetup_LoadVehicles - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub DmsTable1_Rowclick(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        Try
            _CurrentRow = RowNo
            Me.btnDelete.Enabled = True

        Catch ex As Exception
            WriteDiagnostics("frmeGMDemoSetup_DmsTable1_Rowclick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try

            dms.PleaseWait("Deleting Vehicle")

            Dim svc As New com.bribetor.demowebservice.egmdemologv2Service

            dms.CreateRecordOnly("XmlString")
            ' Column 1 of the stored row is taken as the vehicle key and converted with CInt. A
            ' blank or non-numeric value throws, which is logged and leaves the list unchanged.
            dms.get_record("XmlString").StringVal = svc.removevehicle(dms.get_data("GarsatroLogin", 1, 0, 0), dms.get_data("GarsatroLogin", 2, 0, 0), CInt(Me.DmsTable1.get_data(_CurrentRow, 1, 1)))


            dms.PleaseWaitClear()

            ' Delete is disabled after the reload, because the stored row number may now point at
            ' a different vehicle or past the end.
            LoadVehicles()
            Me.btnDelete.Enabled = False

        Catch ex As Exception
            dms.PleaseWaitClear()
            WriteDiagnostics("frmeGMDemoSetup_btnDelete_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            Dim frm As New frmGarsatroEditVehicle
            ' The dialog's result is not checked, so the list is reloaded even when the user
            ' cancels.
            frm.ShowDialog()
            frm.Dispose()


            LoadVehicles()
            Me.btnDelete.Enabled = False

        Catch ex As Exception
            WriteDiagnostics("frmeGMDemoSetup_btnAdd_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub

End Class
