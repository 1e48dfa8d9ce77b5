' Sets up a parts form with two constructors, one plain and one taking a part number, and both
' call InitializeComponent before dms.CreateRecordOnly("PartNo").
Imports System.ComponentModel
Imports DmsMessageBox = EvlaTo.DmsMessageBox
Imports MessageBoxButtons = EvlaTo.DmsMessageBoxButtons
Imports MessageBoxIcon = EvlaTo.DmsMessageBoxIcon
Imports System.Windows.Forms
Imports Navigator.Core.Common.Extensions.Strings
Imports Executor = TalvoTia.Executor
Imports Navigator.Core.Common
Partial Public Class frmViewPart
    Inherits TalvoTia.frmDmsBase


#Region "Form Handling"
    Private pressed As Boolean = False

    Private _isAuditPopulated As Boolean = False
    Private _isKitPopulated As Boolean = False

    Dim frmUserDefined As New frmPartsUserDefined()

    Private readAlready As Boolean = False

    Public Sub New()
        InitializeComponent()
        dms.CreateRecordOnly("PartNo")
    End Sub

    ''' <summary>
    ''' Runs the same setup as the plain constructor, then assigns PartNo and sets _OnePartOnly,
    ''' which otherwise stays False.
    ''' </summary>
    Public Sub New(Part_No As String)
        InitializeComponent()
        dms.CreateRecordOnly("PartNo")
        PartNo = Part_No
        _OnePartOnly = True
    End Sub

    Private _OnePartOnly As Boolean = False


#End Region

    ''' <summary>
    ''' Designer components are freed only when disposing is True; the base Dispose runs in every
    ''' case.
    ''' </summary>
    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
