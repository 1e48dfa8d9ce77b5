Imports System.ComponentModel
Imports System.Web
Imports System.Windows.Forms
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports JalriTo
Imports DorleVo
Imports DmsManufacturerInterfaces
Imports DmsObjects
Imports PrideRel
Imports Navigator.Core.Common
Imports Stimulsoft.Report


Partial Public Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Starts as an empty string, not Nothing, so string operations on it need no null check.
    ''' </summary>
    Private submissionStatus As String = ""

    'Required by the Windows Form Designer

    ''' <summary>
    ''' The screen opens for exactly one claim number, and it cannot be changed afterwards.
    ''' </summary>
    Public Sub New(ClaimNo As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _ClaimNo = ClaimNo
        ' Each new screen starts with repair number 1, not 0.
        _RepairNo = 1

    End Sub

    ''' <summary>
    ''' Called with disposing True from Close or Dispose. The claim is saved first, while the form's
    ''' components and controls are not yet disposed, and only then are they and the base form
    ''' released.
    ''' </summary>
    Protected Overrides Sub Dispose(disposing As Boolean)
        ' The save and component cleanup run only on an explicit dispose, never from the finalizer
        ' path, where other managed objects may already have been finalized.
        If disposing Then
            SaveClaim()
            ' Components is Nothing when the designer added no components that need disposing.
            If Not (components Is Nothing) Then components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
 
End Class
