Imports DmsObjects.Enums
Imports DmsObjects
Imports TalvoTia

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmEbaySetup
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DmsTextBox91 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox92 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox93 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox94 As DorleVo.DmsTextBox
    ''' <summary>
    ''' Every field declared here is Nothing until it is assigned a control. Any code that touches
    ''' these buttons or the other controls before that assignment, such as early in a constructor,
    ''' throws NullReferenceException.
    ''' </summary>
    Friend WithEvents btnCommercialFeatures As DorleVo.DmsButton
    Friend WithEvents btnCarFeatures As DorleVo.DmsButton
    Friend WithEvents btnMotorcycleFeatures As DorleVo.DmsButton
    Friend WithEvents btnMotorhomeFeatures As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox12 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox11 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox13 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox14 As DorleVo.DmsCheckBox
    Friend WithEvents Label150 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox101 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup49 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup50 As DorleVo.DmsLookup
    Friend WithEvents Label151 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup51 As DorleVo.DmsLookup
    ''' <summary>
    ''' The Global prefix makes the type name start from the outermost namespace, so it resolves the
    ''' same way inside Namespace QualaVel. Removing the prefix lets a same-named namespace nested
    ''' under QualaVel or the project root take over the lookup. As a WithEvents field on a
    ''' non-control component, its events can still be bound with a Handles clause like the
    ''' controls.
    ''' </summary>
    Friend WithEvents Dmws1 As Global.JalriTo.com.cfhdocmail.DMWS
    Friend WithEvents Label152 As DorleVo.DmsLabel

    ''' <summary>
    ''' _Type starts at 0 because Int32 fields start at zero. Code that reads it before anything
    ''' assigns it gets 0, so 0 must not also stand for a real setting unless that is intended.
    ''' </summary>
    Private _Type As Int32
    ''' <summary>
    ''' _StockNumber is Nothing until it is assigned. Calling a String method on it before then
    ''' throws NullReferenceException, and String.IsNullOrEmpty treats the unset and empty cases
    ''' alike.
    ''' </summary>
    Private _StockNumber As String

End Class
