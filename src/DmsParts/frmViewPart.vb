' Declares the controls and private state of a Windows form that inherits TalvoTia.frmDmsBase. A
' NavTabControl and four DevExpress XtraTabPage fields (tbGlobal, tbDealer, tbStock, tbAudit) sit
' alongside labels, text boxes, group controls, one lookup, four check boxes and an update button.
' Every control is a Friend WithEvents field, so event handlers can bind to it by name. Four
' private fields after the controls hold state that starts at its type default.
Imports PrideRel
Imports DorleVo
Imports DmsObjects.Part
Imports TalvoTia
Imports QualaVel

Partial Public Class frmViewPart
    Inherits TalvoTia.frmDmsBase

#Region " Variables "
#End Region

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets a method with a Handles clause receive this control's events. Assigning a
    ''' new instance to the field moves the handlers onto that instance, so a control replaced at
    ''' run time keeps its wiring.
    ''' </summary>
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents txtPartNo As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    ''' <summary>
    ''' The four XtraTabPage fields tbGlobal, tbDealer, tbStock and tbAudit are the only tab pages
    ''' this class declares.
    ''' </summary>
    Friend WithEvents tbGlobal As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnUpdate As DorleVo.DmsButton
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents tbDealer As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox3 As DorleVo.DmsGroupControl
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents GroupBox4 As DorleVo.DmsGroupControl
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox24 As DorleVo.DmsTextBox
    Friend WithEvents Label26 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox25 As DorleVo.DmsTextBox
    Friend WithEvents Label27 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox26 As DorleVo.DmsTextBox
    Friend WithEvents Label28 As DorleVo.DmsLabel
    Friend WithEvents Label29 As DorleVo.DmsLabel
    Friend WithEvents tbStock As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox23 As DorleVo.DmsTextBox
    Friend WithEvents Label24 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox22 As DorleVo.DmsTextBox
    Friend WithEvents Label23 As DorleVo.DmsLabel
    Friend WithEvents Label30 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox28 As DorleVo.DmsTextBox
    Friend WithEvents tbAudit As DevExpress.XtraTab.XtraTabPage

#Region " Variables "
    ''' <summary>
    ''' Boolean fields start as False when the form is constructed, so _PartLoaded and newProduct
    ''' both read False until code assigns them.
    ''' </summary>
    Private _PartLoaded As Boolean
    Private newProduct As Boolean
    ''' <summary>
    ''' The price is held as a String, not a number, so it starts as Nothing and needs a conversion
    ''' before any arithmetic.
    ''' </summary>
    Private _Price As String
    ''' <summary>
    ''' This starts at 0 until assigned, so an untouched field cannot be told apart from an explicit
    ''' value of 0.
    ''' </summary>
    Private _SelectedLink As Integer

#End Region

End Class
