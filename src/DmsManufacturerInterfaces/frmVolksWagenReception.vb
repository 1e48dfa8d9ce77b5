' Shows a reception form over a job card record that the caller passes in. The constructor stores
' that record under the name "JobCard" in the base form's dms store, and the change handlers read
' it back from there. Whenever a check box, txtNoVms, DmsTextBox2 or warrantyDate changes, the
' form raises UpdateJobCardData with the current value of field 156. A listener can then copy that
' value into its own copy of the job card.
Imports PrideRel

Public Class frmVolksWagenReception
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' InitializeComponent runs first, then the record is created and filled with the caller's
    ''' array. Every handler reads field 156 of this "JobCard" record.
    ''' </summary>
    Public Sub New(JobCard As DynamicArray)
        InitializeComponent()
        dms.CreateRecordOnly("JobCard")
        dms.record("JobCard") = JobCard
    End Sub
    ''' <summary>
    ''' Every raise in this form passes "156" as Amc and that field's value as Data, so subscribers
    ''' receive one fixed field number.
    ''' </summary>
    Public Event UpdateJobCardData(Amc As String, Data As String)

    ''' <summary>
    ''' txtNoVms is visible only to users with privilege "1061". Without it, users cannot toggle
    ''' txtNoVms, so it cannot raise the change event.
    ''' </summary>
    Private Sub frmVolksWagenReception_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtNoVms.Visible = dmsuser.HasPrivilege("1061")
    End Sub

    ''' <summary>
    ''' This handler is shared by the check boxes' CheckedChanged, txtNoVms and DmsTextBox2's
    ''' TextChanged. The value is read from dms when the event is raised, so the listener gets field
    ''' 156 as dms holds it at that moment.
    ''' </summary>
    Private Sub DmsCheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles DmsCheckBox1.CheckedChanged, _
    DmsCheckBox10.CheckedChanged, DmsCheckBox11.CheckedChanged, DmsCheckBox12.CheckedChanged, DmsCheckBox13.CheckedChanged, DmsCheckBox14.CheckedChanged, _
    DmsCheckBox15.CheckedChanged, DmsCheckBox16.CheckedChanged, DmsCheckBox17.CheckedChanged, DmsCheckBox18.CheckedChanged, DmsCheckBox19.CheckedChanged, _
    DmsCheckBox2.CheckedChanged, DmsCheckBox20.CheckedChanged, DmsCheckBox21.CheckedChanged, DmsCheckBox22.CheckedChanged, DmsCheckBox23.CheckedChanged, _
    DmsCheckBox24.CheckedChanged, DmsCheckBox25.CheckedChanged, DmsCheckBox26.CheckedChanged, DmsCheckBox27.CheckedChanged, DmsCheckBox28.CheckedChanged, _
    DmsCheckBox29.CheckedChanged, DmsCheckBox3.CheckedChanged, DmsCheckBox30.CheckedChanged, DmsCheckBox31.CheckedChanged, DmsCheckBox32.CheckedChanged, _
    DmsCheckBox33.CheckedChanged, DmsCheckBox34.CheckedChanged, DmsCheckBox35.CheckedChanged, DmsCheckBox36.CheckedChanged, DmsCheckBox37.CheckedChanged, _
    DmsCheckBox38.CheckedChanged, DmsCheckBox39.CheckedChanged, DmsCheckBox4.CheckedChanged, DmsCheckBox40.CheckedChanged, DmsCheckBox41.CheckedChanged, _
    DmsCheckBox42.CheckedChanged, DmsCheckBox5.CheckedChanged, DmsCheckBox6.CheckedChanged, DmsCheckBox7.CheckedChanged, DmsCheckBox8.CheckedChanged, _
    DmsCheckBox9.CheckedChanged, txtNoVms.CheckedChanged, DmsTextBox2.TextChanged
        Dim ctrl As DorleVo.DmsCheckBox
        ctrl = TryCast(sender, DorleVo.DmsCheckBox)
        RaiseEvent UpdateJobCardData(CStr(156), dms.data("JobCard", 156))
    End Sub

    ''' <summary>
    ''' This handler covers the same check boxes on CheckStateChanged. If a control raises both
    ''' CheckedChanged and CheckStateChanged for one click, listeners are notified twice with the
    ''' same value.
    ''' </summary>
    Private Sub DmsCheckBox1_CheckStateChanged(sender As System.Object, e As System.EventArgs) Handles DmsCheckBox1.CheckStateChanged, _
    DmsCheckBox10.CheckStateChanged, DmsCheckBox11.CheckStateChanged, DmsCheckBox12.CheckStateChanged, DmsCheckBox13.CheckStateChanged, DmsCheckBox14.CheckStateChanged, _
    DmsCheckBox15.CheckStateChanged, DmsCheckBox16.CheckStateChanged, DmsCheckBox18.CheckStateChanged, DmsCheckBox19.CheckStateChanged, _
    DmsCheckBox2.CheckStateChanged, DmsCheckBox20.CheckStateChanged, DmsCheckBox21.CheckStateChanged, DmsCheckBox22.CheckStateChanged, DmsCheckBox23.CheckStateChanged, _
    DmsCheckBox24.CheckStateChanged, DmsCheckBox25.CheckStateChanged, DmsCheckBox26.CheckStateChanged, DmsCheckBox27.CheckStateChanged, DmsCheckBox28.CheckStateChanged, _
    DmsCheckBox29.CheckStateChanged, DmsCheckBox3.CheckStateChanged, DmsCheckBox30.CheckStateChanged, DmsCheckBox31.CheckStateChanged, DmsCheckBox32.CheckStateChanged, _
    DmsCheckBox33.CheckStateChanged, DmsCheckBox34.CheckStateChanged, DmsCheckBox35.CheckStateChanged, DmsCheckBox36.CheckStateChanged, DmsCheckBox37.CheckStateChanged, _
    DmsCheckBox38.CheckStateChanged, DmsCheckBox39.CheckStateChanged, DmsCheckBox4.CheckStateChanged, DmsCheckBox40.CheckStateChanged, DmsCheckBox41.CheckStateChanged, _
    DmsCheckBox42.CheckStateChanged, DmsCheckBox5.CheckStateChanged, DmsCheckBox6.CheckStateChanged, DmsCheckBox7.CheckStateChanged, DmsCheckBox8.CheckStateChanged, _
    DmsCheckBox9.CheckStateChanged, txtNoVms.CheckStateChanged

        Dim ctrl As DorleVo.DmsCheckBox
        ctrl = sender
        RaiseEvent UpdateJobCardData(CStr(156), dms.data("JobCard", 156))

    End Sub

    ''' <summary>
    ''' DmsTextBox2 notifies on DmsUpdated as well as on TextChanged above, so one edit can raise
    ''' the event more than once.
    ''' </summary>
    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        RaiseEvent UpdateJobCardData(CStr(156), dms.data("JobCard", 156))

    End Sub

    ''' <summary>
    ''' A warrantyDate edit also forwards only field 156, not a date field of its own.
    ''' </summary>
    Private Sub warrantyDate_DmsUpdated() Handles warrantyDate.DmsUpdated
        RaiseEvent UpdateJobCardData(CStr(156), dms.data("JobCard", 156))

    End Sub

End Class
