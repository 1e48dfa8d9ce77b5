' Holds the shared colours, sizes and names for the visual style: the form background, group
' controls in a legacy and a new variant, ribbon text and text boxes. Colours are ReadOnly fields
' because Color values cannot be Const, while the integers and strings are Const and get compiled
' into the code that reads them.
Imports System.Drawing

Public Module DmsStyleConfig
    ''' <summary>
    ''' The inner Byte conversion throws at load time for any component outside 0 to 255.
    ''' </summary>
    Public ReadOnly FRMBASE_BACKCOLOR As Color = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))

    ''' <summary>
    ''' In the legacy variant the border and title share this same blue.
    ''' </summary>
    Public ReadOnly DMSGROUPCONTROL_LEGACY_BORDERCOLOR As Color = Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
    Public ReadOnly DMSGROUPCONTROL_LEGACY_TITLECOLOR As Color = Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
    Public ReadOnly DMSGROUPCONTROL_LEGACY_BACKCOLOR As Color = Color.AliceBlue
    Public ReadOnly DMSGROUPCONTROL_LEGACY_TITLETEXTCOLOR As Color = Color.White

    Public ReadOnly DMSGROUPCONTROL_NEW_BORDERCOLOR As Color = Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer))
    Public ReadOnly DMSGROUPCONTROL_NEW_BACKCOLOR As Color = Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Public ReadOnly DMSGROUPCONTROL_NEW_TITLEBACKCOLOR As Color = Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(236, Byte), Integer))
    Public ReadOnly DMSGROUPCONTROL_NEW_DIVIDERCOLOR As Color = Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
    Public ReadOnly DMSGROUPCONTROL_NEW_TITLETEXTCOLOR As Color = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(110, Byte), Integer))
    Public ReadOnly DMSGROUPCONTROL_NEW_ACCENTCOLOR As Color = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(137, Byte), Integer))

    ''' <summary>
    ''' The new variant has its own larger radius and title height; these keep the smaller values.
    ''' </summary>
    Public Const DMSGROUPCONTROL_CORNERRADIUS As Integer = 5
    Public Const DMSGROUPCONTROL_LEGACY_TITLEHEIGHT As Integer = 20
    Public Const DMSGROUPCONTROL_NEW_TITLEHEIGHT As Integer = 26
    Public Const DMSGROUPCONTROL_NEW_CORNERRADIUS As Integer = 12

    ''' <summary>
    ''' Being a Const, a change here takes effect only after rebuilding the code that reads it.
    ''' </summary>
    Public Const USE_NEW_STYLE = True
    Public Const RIBBON_SKINNAME As String = "Office 2019 White"
    Public ReadOnly RIBBON_PAGEHEADER_FORECOLOR As Color = Color.FromArgb(45, 60, 110)
    ''' <summary>
    ''' Selected, hovered and pressed states share one blue darker than the normal text; disabled
    ''' items use a pale grey-blue.
    ''' </summary>
    Public ReadOnly RIBBON_PAGEHEADER_SELECTED_FORECOLOR As Color = Color.FromArgb(26, 40, 90)
    Public ReadOnly RIBBON_PAGEHEADER_HOVERED_FORECOLOR As Color = Color.FromArgb(26, 40, 90)
    Public ReadOnly RIBBON_ITEM_FORECOLOR As Color = Color.FromArgb(45, 60, 110)
    Public ReadOnly RIBBON_ITEM_HOVERED_FORECOLOR As Color = Color.FromArgb(26, 40, 90)
    Public ReadOnly RIBBON_ITEM_PRESSED_FORECOLOR As Color = Color.FromArgb(26, 40, 90)
    Public ReadOnly RIBBON_ITEM_DISABLED_FORECOLOR As Color = Color.FromArgb(160, 170, 190)
    Public ReadOnly RIBBON_GROUPCAPTION_FORECOLOR As Color = Color.FromArgb(45, 60, 110)

    ''' <summary>
    ''' Border colours darken from disabled to normal, with black for the active state.
    ''' </summary>
    Public ReadOnly DMSTEXTBOX_BORDER_DISABLED As Color = Color.FromArgb(210, 210, 210)
    Public ReadOnly DMSTEXTBOX_BORDER_NORMAL As Color = Color.FromArgb(160, 160, 160)
    Public ReadOnly DMSTEXTBOX_BORDER_ACTIVE As Color = Color.Black
    Public ReadOnly DMSTEXTBOX_BACKCOLOR As Color = Color.White
    Public ReadOnly DMSTEXTBOX_FORECOLOR As Color = Color.MidnightBlue

End Module
