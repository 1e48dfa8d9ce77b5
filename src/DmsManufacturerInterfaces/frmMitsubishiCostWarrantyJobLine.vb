' Lets the user set or clear the labour rate on one warranty job line of a job card. The
' constructor puts the supplied job card into the shared dms store under the name "Jobcard". Load
' then selects a radio button from attribute 132 of that line. The radio handler writes or blanks
' that attribute. The caller reads the edited record back through JobCard.
Imports PrideRel
Public Class frmMitsubishiCostWarrantyJobLine

    Private _RequestNo As Integer
    Private _SubLine As Integer

    Public Sub New(ByVal jobcard As DynamicArray, ByVal requestno As Integer, ByVal SubLine As Integer)
        MyBase.New()
        InitializeComponent()
        ' Every later read and write goes through the "Jobcard" record name, so it is filled here
        ' before Load runs.
        dms.CreateRecordOnly("Jobcard")
        dms.set_record("Jobcard", jobcard)
        _RequestNo = requestno
        _SubLine = SubLine

    End Sub
    Private Sub frmMitsubishiCostWarrantyJobLine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Vmc and Svmc get the same request and sub-line pair that addresses attribute 132
            ' below.
            txtLabourRate.Vmc = _RequestNo
            txtLabourRate.Svmc = _SubLine
            ' Checking Service fires CheckedChanged, which keeps a stored rate and loads the
            ' branch rate only when none is stored.
            If dms.get_data("Jobcard", 132, _RequestNo, _SubLine) <> "" Then
                radService.Checked = True
            Else
                radStandard.Checked = True
            End If
        Catch ex As Exception
            WriteDiagnostics("frmMitsubishiCostWarrantyJobLine_frmMitsubishiCostWarrantyJobLine_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub radLabour_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radService.CheckedChanged, radStandard.CheckedChanged
        Try

            If radService.Checked Then
                ' Field 1 of the branch's warranty parameters becomes attribute 132 of this job
                ' line when it holds no rate yet. Choosing Standard clears it and hides the box.
                If dms.get_data("Jobcard", 132, _RequestNo, _SubLine) = "" Then
                    dms.createrecord("LabourRate", "PARAMETERS", "MITSUBISHI.WARRANTY.PARAMS." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.LoadBlock)
                    dms.set_data("Jobcard", 132, _RequestNo, _SubLine, dms.get_data("LabourRate", 1, 0, 0))
                End If
                txtLabourRate.Visible = True
            Else
                ' Writing an empty string means the next Load of this line selects Standard again.
                dms.set_data("Jobcard", 132, _RequestNo, _SubLine, "")
                txtLabourRate.Visible = False
            End If

        Catch ex As Exception
            WriteDiagnostics("frmMitsubishiCostWarrantyJobLine_radLabour_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' The returned record includes any attribute 132 change. On failure it logs and returns
    ''' Nothing, so callers must check for that.
    ''' </summary>
    Public Function JobCard() As DynamicArray
        Try
            Return dms.get_record("Jobcard")
        Catch ex As Exception
            WriteDiagnostics("frmMitsubishiCostWarrantyJobLine_JobCard - Error: " & ex.Message, Nothing)
            Return Nothing
        End Try
    End Function
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' OK only closes, because the radio handler has already written each change to the
            ' record.
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmMitsubishiCostWarrantyJobLine_btnOk_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
