' Declares the controls of a staff-record form that derives from TalvoTia.frmDmsBase, followed by
' four private state fields. The controls include two tab controls with their tab pages, labels,
' text boxes, lookups, check boxes, buttons, group controls, tables and a report. Each control is
' a Friend WithEvents field, so event handlers can bind to it through Handles clauses, and any
' code in the same assembly can reach it. The form has no constructor or methods here, so nothing
' in this code sets the order in which the fields are filled.
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports DmsObjects.Objects
Imports TalvoTia
Imports DevExpress.LookAndFeel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmStaffRecord
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Container for designer-created components; being Private, it is reachable only from inside
    ''' this class.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because the field is WithEvents, assigning a new control to it moves any Handles-bound
    ''' handlers from the old control to the new one, and assigning Nothing leaves those handlers
    ''' with no control to listen to.
    ''' </summary>
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents btnLoadSave As DorleVo.DmsButton
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabBasic As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabPrivileges As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents txtStaffNo As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsAddress1 As DorleVo.DmsAddress
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsItemList1 As DorleVo.DmsItemList
    Friend WithEvents tableBranches As DorleVo.DmsTable
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents btnAddBranch As DorleVo.DmsButton
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents btnPassword As DorleVo.DmsButton
    Friend WithEvents tabSalesDept As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents tabLeaving As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents btnTransfer As DorleVo.DmsButton
    Friend WithEvents tabAttendance As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup4 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup5 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents btnRemoveStaffManaged As DorleVo.DmsButton
    Friend WithEvents btnAddStaffManaged As DorleVo.DmsButton
    Friend WithEvents tblStaffManaged As DorleVo.DmsTable
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents txtStaffNo2 As DorleVo.DmsLookup
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents tblManagedBy As DorleVo.DmsTable
    Friend WithEvents btnAddManagedBy As DorleVo.DmsButton
    Friend WithEvents btnRemoveManagedBy As DorleVo.DmsButton
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label19 As DorleVo.DmsLabel
    ''' <summary>
    ''' A second NavTabControl, separate from TabControl1; the code here does not show which pages
    ''' belong to which control.
    ''' </summary>
    Friend WithEvents TabControl2 As DorleVo.NavTabControl
    Friend WithEvents tabRetail As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabGeneralManager As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents tabUtilities As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsCheckBox64 As DorleVo.DmsCheckBox
    Friend WithEvents GroupControl3 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox22 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox21 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents NoVehicleValuationCheckbox As DorleVo.DmsCheckBox
    Friend WithEvents RatesTableCheckbox As DorleVo.DmsCheckBox
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' A DmsReport field declared like the visual controls, so it can also raise events to
    ''' Handles-bound handlers.
    ''' </summary>
    Friend WithEvents StaffAuditRecordReport As DorleVo.DmsReport
    Friend WithEvents RegisterAccessoryCheckbox As DorleVo.DmsCheckBox
    ''' <summary>
    ''' Despite its label-style prefix, this field is typed DmsCheckBoxModified, so code that uses
    ''' it must treat it as that type and not as a DmsLabel.
    ''' </summary>
    Friend WithEvents lblDiscountAuthority As DorleVo.DmsCheckBoxModified
    ''' <summary>
    ''' This field is typed as a DmsGroupControl, not as a dedicated day-picker control; the seven
    ''' day check boxes are declared right after it.
    ''' </summary>
    Friend WithEvents DmsDaySelector As DorleVo.DmsGroupControl
    Friend WithEvents ChkSunday As DorleVo.DmsCheckBox
    Friend WithEvents ChkSaturday As DorleVo.DmsCheckBox
    Friend WithEvents ChkFriday As DorleVo.DmsCheckBox
    Friend WithEvents ChkThursday As DorleVo.DmsCheckBox
    Friend WithEvents ChkWednesday As DorleVo.DmsCheckBox
    Friend WithEvents ChkTuesday As DorleVo.DmsCheckBox
    Friend WithEvents ChkMonday As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox65 As DorleVo.DmsCheckBox
    Friend WithEvents cbCantCreditPartsOnJob As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox66 As DorleVo.DmsCheckBox
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox23 As DorleVo.DmsTextBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    ''' <summary>
    ''' Starts as Nothing, not an empty string, until it is assigned, so reads made before then must
    ''' allow for Nothing.
    ''' </summary>
    Private _StaffNo As String
    ''' <summary>
    ''' Integer row position that defaults to 0 until assigned, so index 0 cannot be told apart from
    ''' "never set".
    ''' </summary>
    Private _StaffManagedCurrentRow As Integer
    ''' <summary>
    ''' Also defaults to 0 and is kept apart from _StaffManagedCurrentRow, so each row position can
    ''' change without affecting the other.
    ''' </summary>
    Private _StaffManagedByCurrentRow As Integer
    ''' <summary>
    ''' Integer field that defaults to 0 until it is assigned.
    ''' </summary>
    Private _CurrentHolLine As Integer
End Class
