#Region "Imports"

Imports PrideRel
Imports TalvoTia
Imports DorleVo

#End Region

Partial Friend Class frmHpiDisplay
    Inherits TalvoTia.frmDmsBase

#Region "Private Fields"

    Private _isActivated As Boolean = False

#End Region

#Region "Controls"

    'Required by the Windows Form Designer

#End Region

#Region "Constructors"

    ''' <summary>
    ''' The parameterless constructor stores no HPI record, so a form built this way has nothing
    ''' under the "HpiRecord" name.
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' The check record is kept on the form under the name "HpiRecord", so later code reads it by
    ''' that name, not through a field.
    ''' </summary>
    Public Sub New(ByVal HpiRecord As DynamicArray)
        'REQUIRED FOR WINDOWS FORM DESIGNER
        Me.InitializeComponent()
        ' CreateRecord runs before the assignment below, so a record named "HpiRecord" exists when
        ' the passed record is stored under the same name.
        dms.CreateRecord("HpiRecord", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.CreateRecordOnly)
        ' The name must match the one given to CreateRecord just above; a different name would
        ' store the record somewhere else.
        dms.record("HpiRecord") = HpiRecord

    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing until the designer adds a component that needs it, so it is
        ' checked first. Managed components are released only on an explicit Dispose, not when the
        ' finalizer calls with disposing False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs on both paths, whether or not components was disposed.
        MyBase.Dispose(disposing)
    End Sub

End Class
