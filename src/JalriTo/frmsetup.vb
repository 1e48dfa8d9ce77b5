' Holds the setup form's controls and its private state, inheriting from the shared base form. The
' constructor calls InitializeComponent to build the form, and Dispose releases the component
' container before passing control to the base class.
Partial Public Class frmSetup
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses, and Friend
    ''' lets any code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents GDPR As DorleVo.NavTabControl
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents tabUserDefined As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents tableUserDefined As DorleVo.DmsTable
    Friend WithEvents tabEnquirySource As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabContactTypes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabLostSaleTypes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabVehicleUserDefined As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnAddVehicleUserDefined As DorleVo.DmsButton
    Friend WithEvents tableVehicleUserDefined As DorleVo.DmsTable
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tabLetters As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabMandatoryFields As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox

    Private _enquirySourceDisplayed As Boolean = False
    Private _contactTypesDisplayed As Boolean = False
    Private _lostSaleTypesDisplayed As Boolean = False
    Private _addNewItem As Boolean = False
    Private _pFname As String = ""
    ''' <summary>
    ''' Starts at -1, which lies outside the range of zero-based row indexes.
    ''' </summary>
    Private _selrow As Integer = -1

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        ' The container is disposed only when Dispose is called explicitly and a container exists,
        ' so a missing container never raises an exception.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whatever the value of disposing, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
