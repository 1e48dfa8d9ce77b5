' Declares the fields, editor controls and constructors of a form derived from
' TalvoTia.frmDmsBase. Both constructors run InitializeComponent and then ask the base form's dms
' object to create "Part" and "Totals" records. The second constructor also keeps an order number
' and an optional job number, and sets a flag to close after one entry. Dispose releases the
' designer's component container before handing off to the base class.
Imports GalnoTra.PostingFunctions
Imports GalnoTra.Utilities
Imports DorleVo
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports TalvoTia
Imports PrideRel
Imports System.Runtime.Remoting.Contexts
Imports System.Security.Cryptography
Imports System.Diagnostics.Eventing

Partial Public Class frmPartsGoodsIn
    Inherits TalvoTia.frmDmsBase

    Private _bcodepars() As String
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents txtImportDuty As DorleVo.DmsTextBox
    Friend WithEvents lblImportDuty As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    ''' <summary>
    ''' False by default; only the constructor that takes an order number sets it to True.
    ''' </summary>
    Private _CloseAfterOne As Boolean = False
    Private _JobNo As String
    ''' <summary>
    ''' Starts as an empty string, so it is never Nothing under the default constructor, whereas
    ''' _JobNo has no initializer and stays Nothing there.
    ''' </summary>
    Private _OrderNo As String = ""

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents txtPartNo As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox

    ''' <summary>
    ''' Both upload fields start empty rather than Nothing.
    ''' </summary>
    Private _uploadedFileName As String = ""
    Private _uploadedBase64 As String = ""

    ''' <summary>
    ''' Lower-case extensions with leading dots; ReadOnly fixes only the array reference, so its
    ''' elements could still be reassigned.
    ''' </summary>
    Private ReadOnly _allowedExtensions As String() = {
        ".jpg", ".jpeg", ".png",
        ".webp", ".gif", ".pdf"
    }
    Private _aiTooltipShown As Boolean = False

    Private _Retail As Boolean = False

    Private ds As DataSet
    Private dv As DataView
    Private _DefaultOrderRef As String
    Private _BinLocChanged As Boolean = False

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Each constructor creates the same two records, so every instance starts with them
        ' whichever constructor is used.
        dms.CreateRecordOnly("Part")
        dms.CreateRecordOnly("Totals")
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ByVal orderNo As String, Optional JobNumber As String = "")

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Apart from storing the order and job numbers, this flag is the only state that sets this
        ' constructor apart from the default one.
        _CloseAfterOne = True
        dms.CreateRecordOnly("Part")
        dms.CreateRecordOnly("Totals")
        _OrderNo = orderNo
        ' JobNumber defaults to an empty string when omitted, so here _JobNo is empty rather than
        ' Nothing.
        _JobNo = JobNumber
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer added no components, hence the check;
        ' MyBase.Dispose runs in either case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
