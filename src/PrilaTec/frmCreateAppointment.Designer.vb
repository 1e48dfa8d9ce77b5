Partial Class frmCreateAppointment
    Inherits TalvoTia.frmDmsBase

    Private _date As String
    Private _time As String
    Private _BayNo As String

    Friend WithEvents gpbTacho As DorleVo.DmsGroupControl

    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox

    Friend WithEvents Label33 As DorleVo.DmsLabel

    Friend WithEvents DmsTextBox29 As DorleVo.DmsTextBox

    Friend WithEvents Label32 As DorleVo.DmsLabel

    Friend WithEvents DmsLookup6 As DorleVo.DmsLookup

    Friend WithEvents pnlServiceAlertsOuter As DevExpress.XtraEditors.PanelControl

    Friend WithEvents dmsBtnServiceAlerts As DorleVo.DmsButton
    Friend WithEvents lblServiceAlerts As DorleVo.DmsLabel

    Private _loanCarTiming As Boolean
    Private _serviceAlertRequests As String

    Friend WithEvents DmsGdpr1 As DorleVo.DmsGdpr
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox30 As DorleVo.DmsTextBox
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents btnUnauthorisedVhc As DorleVo.DmsButton
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents NextMOTDate As System.Windows.Forms.TextBox
    Friend WithEvents NextServiceDate As System.Windows.Forms.TextBox
    Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents Timing As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtCourtesyReturnTime As DorleVo.DmsTextBox
    Friend WithEvents txtCourtesyBookedDate As DorleVo.DmsTextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtCourtesyBookedTime As DorleVo.DmsTextBox
    Friend WithEvents txtCourtesyReturnDate As DorleVo.DmsTextBox
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsButton4 As DorleVo.DmsButton
    Friend WithEvents DmsNewFileLibraryForm1 As DorleVo.DmsNewFileLibraryForm
    Friend WithEvents BtnRemoveRequest As DorleVo.DmsButton

    Private _fsaAlerts As String
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents btnCustomerSearch As DorleVo.DmsButton
    Friend WithEvents txtCustomerName As DorleVo.DmsTextBox
    Friend WithEvents tabCustomer As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabRequests As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDiary As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnAddRequest As DorleVo.DmsButton
    Friend WithEvents tblRequests As DorleVo.DmsTable
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents btnDiary As DorleVo.DmsButton
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnGotoRequests As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents btnLoanCar As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents GroupBox4 As DorleVo.DmsGroupControl
    Friend WithEvents GroupBox5 As DorleVo.DmsGroupControl
    Friend WithEvents btnCreateAppointment As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents chkSMS As DorleVo.DmsCheckBox
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents txtMobileNo As DorleVo.DmsTextBox
    Friend WithEvents groupSMS As DorleVo.DmsGroupControl
    Friend WithEvents DmsColRetAddress1 As DmsColRetAddress
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents btnUpdateCustomer As DorleVo.DmsButton
    Friend WithEvents btnRemoveLoanCar As DorleVo.DmsButton
    Friend WithEvents btnViewLoading As DorleVo.DmsButton
    Friend WithEvents tabContact As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsContactMethod1 As DmsContactMethod
    Friend WithEvents GroupBox3 As DorleVo.DmsGroupControl
    Friend WithEvents tblServHist As DorleVo.DmsReport
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents DmsColRetAddress2 As DmsColRetAddress
    Friend WithEvents DmsContactMethod2 As DmsContactMethod
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
    Friend WithEvents lblBranch As DorleVo.DmsLabel
    Friend WithEvents txtBranch As DorleVo.DmsTextBox
    Friend WithEvents btnChangeBranch As DorleVo.DmsButton
    Friend WithEvents DmsColRetAddress3 As DmsColRetAddress
    Friend WithEvents DmsColRetAddress4 As DmsColRetAddress
    Friend WithEvents GroupBox7 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents Label23 As DorleVo.DmsLabel
    Friend WithEvents Label24 As DorleVo.DmsLabel
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents Label26 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox20 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox21 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox22 As DorleVo.DmsTextBox
    Friend WithEvents ServicePlan As DorleVo.DmsGroupControl
    Friend WithEvents Label27 As DorleVo.DmsLabel
    Friend WithEvents Label28 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox23 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox24 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox25 As DorleVo.DmsTextBox
    Friend WithEvents btnVrm As DorleVo.DmsButton
    Friend WithEvents lblAccountMessage As DorleVo.DmsLabel
    Friend WithEvents DmsColRetAddress5 As DorleVo.DmsColRetAddress
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents btnChangeOwner As DorleVo.DmsButton
    Friend WithEvents Label29 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox26 As DorleVo.DmsTextBox
    Friend WithEvents grpMaintenance As DorleVo.DmsGroupControl

    Private _CustomerPhoneNumber As String
    Private _JobNo As String
    Private _Mot As Boolean

End Class
