Partial Public Class frmClockCard
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers bind to these fields through Handles clauses. Assigning a
    ''' different control to one of these fields moves those handlers to the new instance and
    ''' detaches them from the old one.
    ''' </summary>
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnDisplay As DorleVo.DmsButton

    ''' <summary>
    ''' This is not set in the constructor, so it reads 0 until other code assigns it.
    ''' </summary>
    Private _CurrentDay As Integer
    ''' <summary>
    ''' Like _CurrentDay, this starts at 0 until other code assigns it.
    ''' </summary>
    Private _CurrentClockLine As Integer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("ClockCard")
        ' The numeric arguments are kept as they stand. CStr makes sure set_data receives a
        ' string, whatever type clsDmsData.Date() returns. If that value is a Date, CStr formats
        ' it with the current culture, so the stored text can differ between machines with
        ' different regional settings.
        dms.set_data("ClockCard", 2, 0, 0, CStr(DorleVo.clsDmsData.Date()))

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer has nothing to put in it, so the check avoids
        ' a null reference. When disposing is False the call comes from finalization, and the
        ' managed components are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's Dispose runs on every path, including the finalizer path, so its own
        ' cleanup is never skipped.
        MyBase.Dispose(disposing)
    End Sub

End Class
