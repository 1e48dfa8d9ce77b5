''' <summary>
''' A dialog for editing a method's lead days, description and active flag. The constructor stores
''' the values, Load copies them into the checkbox and the "edit" entries 1 and 2 of dms, and
''' DmsButton2 reads them back before closing. The caller reads the three read-only properties after
''' the dialog closes. Errors in each handler are caught and written to diagnostics.
''' </summary>
Public Class frmNewMimetoEditMethod
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' With the parameterless constructor these stay empty and _active stays False, so Load shows
    ''' empty text and an unchecked box.
    ''' </summary>
    Private _job As String = String.Empty
    Private _desc As String = String.Empty
    Private _lead As String = String.Empty
    Private _active As Boolean

    Public ReadOnly Property Description() As String
        Get
            Return _desc
        End Get
    End Property

    Public ReadOnly Property ActiveFlag() As Boolean
        Get
            Return _active
        End Get
    End Property

    Public ReadOnly Property LeadDays() As String
        Get
            Return _lead
        End Get
    End Property


    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Public Sub New(ByVal Lead As String, ByVal Active As Boolean, ByVal Job As String, ByVal Desc As String)
        ' Chaining to New() builds the controls first; Load, not the constructor, copies the
        ' fields into them.
        Me.New()
        _job = Job
        _desc = Desc
        _lead = Lead
        _active = Active
    End Sub

    Private Sub frmNewMimetoEditMethod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.chkActive.Checked = _active
            dms.set_data("edit", 1, 0, 0, _lead)
            Me.Text = "Edit Method - " + _job
            dms.set_data("edit", 2, 0, 0, _desc)
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEditMethod.frmNewMimetoEditMethod_Load - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try
            ' Fields change only here. If a read throws, fields already assigned keep their new
            ' values and the form stays open.
            _lead = dms.get_data("edit", 1, 0, 0)
            _active = chkActive.Checked
            _desc = dms.get_data("edit", 2, 0, 0)
            Me.Close()
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEditMethod.DmsButton2_Click - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            ' Closing here leaves the properties at the constructor's values.
            Me.Close()
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEditMethod.DmsButton1_Click - Error: " + ex.Message, Nothing)
        End Try
    End Sub
End Class
