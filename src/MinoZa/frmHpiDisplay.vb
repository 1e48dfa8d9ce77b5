' Declares the controls of a form class that inherits frmDmsBase: one NavTabControl, a panel,
' seven XtraTabPage pages, and 31 DmsLabel and 31 DmsTextBox fields. The declarations create no
' instances, so every field is Nothing until something assigns it, and using a field before then
' raises a NullReferenceException. Because the class is Partial, its parts form a single class, so
' declaring any of these field names a second time in another part fails to compile.
Imports TalvoTia
Imports DorleVo
Imports DmsObjects
Imports nsGlobals
Imports nsGlobals.Dates
Imports nsGlobals.Strings
Imports PrideRel

Partial Friend Class frmHpiDisplay
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are declared WithEvents so that event handlers can bind to them with Handles
    ''' clauses. Renaming a field, or declaring it without WithEvents, makes every Handles clause
    ''' that names it fail to compile.
    ''' </summary>
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    ''' <summary>
    ''' Panel1 is typed with its full System.Windows.Forms name, like the other fields' full
    ''' namespaces. The type therefore still resolves if one of the imported namespaces above also
    ''' has a type with the same short name.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The XtraTabPage fields are only references to the pages. Which control holds each page, and
    ''' in what order, is set where the pages are added to a container, not by the order of these
    ''' declarations.
    ''' </summary>
    Friend WithEvents tabVehicle As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabRegData As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabFinance As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabPlateChange As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabError As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabMileage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabCap As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' Each DmsLabel and DmsTextBox field carries only a number in its name. That number does not
    ''' link a label to the text box with the same number. These declarations do not show which
    ''' label captions which box, or which tab page holds either one.
    ''' </summary>
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    ''' <summary>
    ''' Label4 to Label6 follow DmsTextBox1 to DmsTextBox6, and the later fields alternate label and
    ''' box. The order of field declarations sets neither the tab order nor the position of a
    ''' control on the form, because both come from control properties.
    ''' </summary>
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox20 As DorleVo.DmsTextBox
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox21 As DorleVo.DmsTextBox
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox22 As DorleVo.DmsTextBox
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox23 As DorleVo.DmsTextBox
    Friend WithEvents Label23 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox24 As DorleVo.DmsTextBox
    Friend WithEvents Label24 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox25 As DorleVo.DmsTextBox
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox26 As DorleVo.DmsTextBox
    Friend WithEvents Label26 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox27 As DorleVo.DmsTextBox
    Friend WithEvents Label27 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox28 As DorleVo.DmsTextBox
    Friend WithEvents Label28 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox29 As DorleVo.DmsTextBox
    Friend WithEvents Label29 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox30 As DorleVo.DmsTextBox
    Friend WithEvents Label30 As DorleVo.DmsLabel
    ''' <summary>
    ''' DmsTextBox31 and Label31 end both numbered series. A new control field needs a name not
    ''' already used here, because two fields with one name in the same class do not compile.
    ''' </summary>
    Friend WithEvents DmsTextBox31 As DorleVo.DmsTextBox
    Friend WithEvents Label31 As DorleVo.DmsLabel


#Region "Form Properties"

#End Region


End Class
