' Backs a form that opens a marketing mailshot list, either new or existing. The parameterless
' constructor takes a fresh number from the MAILSHOT.NUMBER counter and stamps the Mailshot record
' with the current staff number and date. The ListNo constructor reuses a given number and then
' calls LoadGDPR. Both constructors create a Mailshot record keyed by that number and a ListNo
' record whose field 1 holds it, so each form instance keeps the two records tied to one list.
Imports System.Windows.Forms
Imports DorleVo.clsDmsData
Imports DorleVo

Partial Public Class frmNewMarketingBuildCampaign
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Set once in either constructor and never reassigned in this code, this is the key shared by
    ''' the Mailshot and ListNo records.
    ''' </summary>
    Dim _ListNo As String
    ''' <summary>
    ''' Starts at 1, as does _selectedSelection below.
    ''' </summary>
    Dim _totSelections As Integer = 1
    Friend WithEvents rptAdditionalSelection As DorleVo.DmsReport
    Friend WithEvents btnEditSelection As DmsButton
    Dim _selectedSelection As Integer = 1

    Friend WithEvents GDPRTy As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents Letter As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SMS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents email As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents SMedia As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Telephone As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl3 As DorleVo.DmsGroupControl
    Friend WithEvents GDPRtoc As DevExpress.XtraEditors.RadioGroup

    Dim _toEdit As Integer = 0


    Public Sub New()
        MyBase.New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The number must be drawn before createrecord, because the new Mailshot record is keyed
        ' by it.
        _ListNo = dms.GetNextNumber("MAILSHOT.NUMBER")

        dms.createrecord("Mailshot", "FOLLOW.UP,MAILSHOT.LISTS", _ListNo, ReadAction.InsertbyParameter)
        ' Fields 8 and 9 are written only here, so the constructor for an existing list does not
        ' overwrite them.
        dms.data("Mailshot", 8) = dmsuser.staffNo
        ' The brackets let the keyword Date be used as a callable name.
        dms.data("Mailshot", 9) = [Date]()

        ' Creates the ListNo record and stores the list number in its field 1, the same two steps
        ' the other constructor repeats.
        dms.CreateRecordOnly("ListNo")
        dms.data("ListNo", 1) = _ListNo

    End Sub

    Public Sub New(ByVal ListNo As String)
        MyBase.New()
        InitializeComponent()
        _ListNo = ListNo

        dms.createrecord("Mailshot", "FOLLOW.UP,MAILSHOT.LISTS", _ListNo, ReadAction.InsertbyParameter)

        dms.CreateRecordOnly("ListNo")
        dms.data("ListNo", 1) = _ListNo

        ' Only the constructor for an existing list calls LoadGDPR; a new list skips it.
        LoadGDPR()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit dispose, while the base class is
        ' disposed in every case.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents panelSelection As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents treeSelection As System.Windows.Forms.TreeView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rptSelection As DorleVo.DmsReport
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnUp As DorleVo.DmsButton
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnDown As DorleVo.DmsButton
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents btnSave As DmsButton

    'Generic_Lookup ids:
    Dim _Generic_Lookup_Amc As Integer
    Dim _Generic_Lookup_Vmc As Integer
    Dim _Generic_Lookup_AmcForEquality As Integer

    'Generic_Boolean ids:
    Dim _Generic_Boolean_Amc As Integer
    Dim _Generic_Boolean_Vmc As Integer
    Dim _Generic_Boolean_AmcForEquality As Integer

    'Generic_Text ids:
    Dim _Generic_Text_Amc As Integer
    Dim _Generic_Text_Vmc As Integer
    Dim _Generic_Text_AmcForEquality As Integer

    'Generic_Numeric ids:
    Dim _Generic_Numeric_Amc As Integer
    Dim _Generic_Numeric_Vmc As Integer
    Dim _Generic_Numeric_AmcForEquality As Integer

    'Generic_Date ids:
    Dim _Generic_Date_Amc As Integer
    Dim _Generic_Date_Vmc As Integer
    ''' <summary>
    ''' Like each Generic_ group above, these three integer ids keep their default of 0 until code
    ''' assigns them.
    ''' </summary>
    Dim _Generic_Date_AmcForEquality As Integer

End Class
