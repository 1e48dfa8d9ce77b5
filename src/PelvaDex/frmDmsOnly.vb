' Declares the control fields of frmDmsOnly, a tabbed form derived from TalvoTia.frmDmsBase. It
' holds a DorleVo.NavTabControl with DevExpress XtraTabPage pages, DorleVo labels, text boxes,
' check boxes, buttons, combo boxes, group controls, a table, a lookup and a report, plain
' WinForms panels, check boxes, a picture box and a ToolTip. It also holds a SpiceLogic HTML
' editor with toolstrip items. Every field is Nothing until the designer's initialisation assigns
' it, so code that reads a control must run after that. The fields are Friend, so any code in the
' same assembly can reach a control directly.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO.FileSystemWatcher

Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI

Imports GalnoTra
Imports TalvoTia
Imports TalvoTia.Prompts
Imports JalriTo
Imports EvlaTo
Imports MinoZa
Imports PrilaTec
Imports DmsManufacturerInterfaces
Imports DmsObjects
Imports PrideRel
Imports PelvaDex.PendingFunctions
Imports QualaVel
Imports Extensions.Strings
Imports Navigator.Core.Common
Imports Navigator.GridExtensions
Imports Navigator.Plugins.Scanning
Imports DevExpress.XtraEditors.Repository
Imports PelvaDex.DmsReport
Partial Public Class frmDmsOnly
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The form designer rewrites the declarations in this region whenever the form is edited in
    ''' it, so hand edits here can be lost. Each control is declared WithEvents, so a Handles clause
    ''' that names a field is bound to whatever instance the field holds at that moment. Assigning a
    ''' new control moves those handlers onto it, and assigning Nothing leaves them attached to
    ''' nothing.
    ''' </summary>
    Friend WithEvents Tabpages1 As DorleVo.NavTabControl
    ''' <summary>
    ''' The page fields are numbered out of sequence (1, 3, 4, 2, 5, 6, then XtraTabPage1 and 2).
    ''' The order of these declarations has no effect at run time, because the tab order comes from
    ''' the order in which pages are added to the tab control.
    ''' </summary>
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtUsername As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtPassword As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtEmSuccess As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtEmError As DorleVo.DmsTextBox
    ''' <summary>
    ''' This field is spelled with a "dmd" prefix, unlike its "dms" neighbours. Any Handles clause
    ''' or other reference to it has to use this exact spelling.
    ''' </summary>
    Friend WithEvents dmdTxtDirectory As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    ''' <summary>
    ''' These panels are plain WinForms Panels mixed in with DevExpress and DorleVo controls, so
    ''' they do not share the DevExpress skinning and layout members.
    ''' </summary>
    Friend WithEvents pnlDocMailTop As System.Windows.Forms.Panel
    Friend WithEvents pnlInfo As System.Windows.Forms.Panel
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents dmsBtnSaveMailaDoc As DorleVo.DmsButton
    Friend WithEvents dmsCboPaymeth As DorleVo.DmsComboBox
    Friend WithEvents dmsTxtTemplateTypes As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtPaymentMethod As DorleVo.DmsTextBox
    Friend WithEvents dmsBtnAddExtension As DorleVo.DmsButton
    Friend WithEvents dmsBtnRemoveExtension As DorleVo.DmsButton
    Friend WithEvents dmsBtnDmTest As DorleVo.DmsButton
    Friend WithEvents pnlExts As System.Windows.Forms.Panel
    Friend WithEvents dmsTblExtensions As DorleVo.DmsTable
    Friend WithEvents TabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents dmsCboDefaultNatCodeSystem As DorleVo.DmsComboBox
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents Label23 As DorleVo.DmsLabel
    ''' <summary>
    ''' chkVrm2 is a WinForms CheckBox, while DmsCheckBox1 and its siblings are DorleVo.DmsCheckBox.
    ''' Code that loops over or handles both kinds cannot assume they share members or events
    ''' without checking DmsCheckBox.
    ''' </summary>
    Friend WithEvents chkVrm2 As System.Windows.Forms.CheckBox
    Friend WithEvents dmsTxtMaxCall As DorleVo.DmsTextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As DorleVo.DmsLabel
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents chkSolvaTixOn As DorleVo.DmsCheckBox
    Friend WithEvents txtSolvaTixUser As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents chkVal As System.Windows.Forms.CheckBox
    Friend WithEvents chkEtgSpec As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents Label26 As DorleVo.DmsLabel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As DorleVo.DmsLabel
    ''' <summary>
    ''' A WinForms ToolTip keeps its text per control through SetToolTip rather than on the controls
    ''' themselves. Renaming or replacing a control therefore needs its tooltip to be set again.
    ''' </summary>
    Friend WithEvents ttHelp As System.Windows.Forms.ToolTip
    Friend WithEvents pnlUsage As System.Windows.Forms.Panel
    Friend WithEvents pnlUsageTitle As System.Windows.Forms.Panel
    Friend WithEvents pnlUsageDets As System.Windows.Forms.Panel
    Friend WithEvents Label28 As DorleVo.DmsLabel
    Friend WithEvents Label29 As DorleVo.DmsLabel
    Friend WithEvents Label30 As DorleVo.DmsLabel
    Friend WithEvents Label31 As DorleVo.DmsLabel
    Friend WithEvents Label32 As DorleVo.DmsLabel
    Friend WithEvents Label33 As DorleVo.DmsLabel
    Friend WithEvents Label34 As DorleVo.DmsLabel
    Friend WithEvents Label35 As DorleVo.DmsLabel
    Friend WithEvents Label36 As DorleVo.DmsLabel
    ''' <summary>
    ''' These sixteen labels split evenly into eight Etg and eight Cap labels. Each label in one set
    ''' has a counterpart in the other with the same suffix (Count, ValCount, Ave, ValAve, Tot,
    ''' TotVal, Prev Count, Prev ValCount), although the declarations are interleaved rather than
    ''' grouped.
    ''' </summary>
    Friend WithEvents lblEtgCount As DorleVo.DmsLabel
    Friend WithEvents lblPrevEtgValCount As DorleVo.DmsLabel
    Friend WithEvents lblEtgValAve As DorleVo.DmsLabel
    Friend WithEvents lblTotCap As DorleVo.DmsLabel
    Friend WithEvents lblTotEtgVal As DorleVo.DmsLabel
    Friend WithEvents lblTotEtg As DorleVo.DmsLabel
    Friend WithEvents lblEtgAve As DorleVo.DmsLabel
    Friend WithEvents lblPrevEtgCount As DorleVo.DmsLabel
    Friend WithEvents lblCapValCount As DorleVo.DmsLabel
    Friend WithEvents lblCapCount As DorleVo.DmsLabel
    Friend WithEvents lblEtgValCount As DorleVo.DmsLabel
    Friend WithEvents lblCapAve As DorleVo.DmsLabel
    Friend WithEvents lblTotCapVal As DorleVo.DmsLabel
    Friend WithEvents lblCapValAve As DorleVo.DmsLabel
    Friend WithEvents lblPrevCapCount As DorleVo.DmsLabel
    Friend WithEvents lblPrevCapValCount As DorleVo.DmsLabel
    Friend WithEvents dmsTxtValLimit As DorleVo.DmsTextBox
    ''' <summary>
    ''' DmsLookup1 is the only DorleVo.DmsLookup on the form, so any code that looks for a lookup
    ''' control by type finds this one.
    ''' </summary>
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label37 As DorleVo.DmsLabel
    Friend WithEvents GroupBox3 As DorleVo.DmsGroupControl
    Friend WithEvents Label38 As DorleVo.DmsLabel
    Friend WithEvents Label39 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    ''' <summary>
    ''' btnMassVrm and btnMassMOT are declared apart, with btnMassMOT further down among the
    ''' XtraTabPage1 controls. The order of these declarations does not place them on the same page.
    ''' </summary>
    Friend WithEvents btnMassVrm As DorleVo.DmsButton
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents TabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextCC As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextID As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextPC As DorleVo.DmsTextBox
    Friend WithEvents TabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox6 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents chkNewHpi As System.Windows.Forms.CheckBox
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox7 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox9 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox8 As DorleVo.DmsCheckBox
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    ''' <summary>
    ''' The type is written fully qualified as DorleVo.DmsReport. Without that, the imported
    ''' PelvaDex.DmsReport would make an unqualified DmsReport ambiguous or resolve to the wrong
    ''' thing.
    ''' </summary>
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents btnMassMOT As DorleVo.DmsButton
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' Inside this class, an unqualified HtmlEditor refers to this field. Any type of that name has
    ''' to be qualified to be reached.
    ''' </summary>
    Friend WithEvents HtmlEditor As SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor
    ''' <summary>
    ''' This file has no Imports line for System.Windows.Forms, yet these names and the later
    ''' unqualified TabControl, TabPage, Button and Label are written without it. They resolve only
    ''' through the project-level import, so removing that import breaks these declarations.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    ''' <summary>
    ''' ToolStripSeparator2 has the same project-level import dependency as ToolStripSeparator1.
    ''' </summary>
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    ''' <summary>
    ''' Inside the class, an unqualified Fields means this ToolStripComboBox. A local or member with
    ''' that name would shadow it or clash with it.
    ''' </summary>
    Friend WithEvents Fields As ToolStripComboBox
    ''' <summary>
    ''' Visual Basic ignores case in names, so addfield and AddField are the same identifier. A
    ''' method named AddField in this class would therefore conflict with this field.
    ''' </summary>
    Friend WithEvents addfield As ToolStripButton

#End Region

End Class
