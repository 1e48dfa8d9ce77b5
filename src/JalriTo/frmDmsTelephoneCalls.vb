' Declares the state fields and designer controls of a form derived from TalvoTia.frmDmsBase,
' creates those controls in the constructor and frees the designer's component container when the
' form is disposed.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports System.ComponentModel
Imports DorleVo

Partial Public Class frmDmsTelephoneCalls
    Inherits TalvoTia.frmDmsBase
    Private _currI As Integer = 1
    Const _CLSID As String = "JalriTo.frmDmsTelephoneCalls"
    Private _busy As Boolean = False
    Private _whichChk As Integer = 0
    Private _otherVehicles As Text.StringBuilder
    Private _additionalOrig As Point 'location of screen element when dragging started
    Private _diffX As Long = 0 'distance moved
    Private _diffY As Long = 0
    Public Cancelled As Boolean = False
    ''' <summary>
    ''' ErrorList and Items have no initializer, so they stay Nothing until something assigns them;
    ''' being Public, callers can set or read them directly.
    ''' </summary>
    Public ErrorList As Text.StringBuilder
    Public Items As ArrayList
    Public FullLog As Boolean = False

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents dmsMdlCustVeh As DorleVo.DmsModel
    Friend WithEvents lblRecs As DorleVo.DmsLabel
    Friend WithEvents dmsButtonPrev As DorleVo.DmsButton
    Friend WithEvents dmsBtnNext As DorleVo.DmsButton
    Friend WithEvents dmsTxtCallNotes As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents lblSts As DorleVo.DmsLabel
    Friend WithEvents dmsTxtResched As DorleVo.DmsTextBox
    Friend WithEvents DmsCboRejectReason As DorleVo.DmsLookup

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent runs, so it must come
    ''' first in the constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, and a False disposing means the finalizer path, so managed
        ' components are freed only on an explicit dispose.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Sits outside the If so the base form's cleanup runs on every path.
        MyBase.Dispose(disposing)
    End Sub

End Class
