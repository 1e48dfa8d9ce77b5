''' <summary>
''' On load, this form creates a "tmp" record. It reads a text value and a selection type from
''' fields 1 and 2 of the record named by DmsTextBox1. Clicking btnOk raises Add with the form
''' itself, so the listener can read txt, SelectionType, FieldNo and Label_1. RunTime only switches
''' the button caption and the checkbox visibility.
''' </summary>
Public Class frmReportGeneratorBuildTextForm
    Inherits TalvoTia.frmDmsBase

    Public Event Add(ByVal form As frmReportGeneratorBuildTextForm)
    Private Sub frmMarketingBuildInputDataForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs at load, before any click can raise Add.
        dms.CreateRecordOnly("tmp")
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' Handlers of Add run inside this Try, so their exceptions are written to diagnostics
            ' and do not escape the click.
            RaiseEvent Add(Me)
        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorBuildTextForm_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Public Property Label_1() As String
        Get
            Return Me.Label1.Text
        End Get
        Set(ByVal Value As String)
            Me.Label1.Text = Value
        End Set
    End Property
    Private _FieldNo As Integer
    Public Property FieldNo() As Integer
        Get
            Return _FieldNo
        End Get
        Set(ByVal Value As Integer)
            _FieldNo = Value
        End Set
    End Property
    Public ReadOnly Property txt() As String
        Get
            ' Field 1 holds the entered text; SelectionType reads field 2 of the same record.
            Return dms.Data(Me.DmsTextBox1.RecordName, 1, 0, 0)
        End Get
    End Property
    Public ReadOnly Property SelectionType() As String
        Get
            Return dms.Data(Me.DmsTextBox1.RecordName, 2, 0, 0)
        End Get
    End Property
    Private _RunTime As Boolean
    Public Property RunTime() As Boolean 'used to change behviour so that it launches the grid form
        Get
            Return _RunTime
        End Get
        Set(ByVal Value As Boolean)
            _RunTime = Value
            ' True shows "Next" and hides DmsCheckBox1; False restores "Ok" and shows it again.
            If _RunTime Then
                'change the text the button has and hide the checkbox
                Me.btnOk.Text = "Next"
                Me.DmsCheckBox1.Visible = False
            Else
                Me.btnOk.Text = "Ok"
                Me.DmsCheckBox1.Visible = True
            End If
        End Set
    End Property
    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' With BLANK or NOT BLANK chosen, field 1 becomes a single space, so txt returns " "
            ' instead of earlier input; other types leave it as typed.
            If dms.Data(Me.DmsTextBox1.RecordName, 2, 0, 0) = "BLANK" Or dms.Data(Me.DmsTextBox1.RecordName, 2, 0, 0) = "NOT BLANK" Then
                dms.Data(Me.DmsTextBox1.RecordName, 1, 0, 0) = " "
            End If
        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorBuildTextForm_DmsLookup1_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub
 End Class
