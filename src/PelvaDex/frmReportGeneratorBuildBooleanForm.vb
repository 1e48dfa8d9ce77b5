''' <summary>
''' Shows one checkbox field for a report: Load prepares a "tmp" record through
''' dms.CreateRecordOnly, and txt and SelectionType read fields 1 and 3 of that record through
''' dms.data. Clicking btnOk raises Add with the form itself, so the listener can read FieldNo, txt
''' and SelectionType from it. Setting RunTime switches the button caption between "Next" and "Ok"
''' and shows or hides DmsCheckBox1.
''' </summary>
Public Class frmReportGeneratorBuildBooleanForm

    Public Event Add(ByVal form As frmReportGeneratorBuildBooleanForm)

    Private Sub frmMarketingBuildInputDataForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        dms.CreateRecordOnly("tmp")

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' An exception thrown by an Add handler comes back through RaiseEvent, so it is caught
        ' here and written to diagnostics instead of leaving the click handler.
        Try

            RaiseEvent Add(Me)
        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorBuildBooleanForm_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' No backing field: the text lives only in DmsCheckBox2's caption, so reading returns whatever
    ''' the checkbox currently shows.
    ''' </summary>
    Public Property Label_1() As String
        Get
            Label_1 = DmsCheckBox2.Text
        End Get
        Set(ByVal value As String)
            DmsCheckBox2.Text = value


        End Set
    End Property
    Private _FieldNo As Integer
    Public Property FieldNo() As Integer
        Get
            FieldNo = _FieldNo

        End Get
        Set(ByVal value As Integer)
            _FieldNo = value

        End Set
    End Property
    ''' <summary>
    ''' Each read calls dms.data again, so the value reflects the "tmp" record at read time, not at
    ''' click time.
    ''' </summary>
    Public ReadOnly Property txt() As String
        Get
            txt = dms.data("tmp", 1, 0, 0)
        End Get
    End Property
    Public ReadOnly Property SelectionType() As String
        Get
            SelectionType = dms.data("tmp", 3, 0, 0)

        End Get

    End Property
    Dim _RunTime As Boolean
    Public Property RunTime() As Boolean
        Get
            RunTime = _RunTime

        End Get
        Set(ByVal value As Boolean)
            _RunTime = value
            If _RunTime = True Then
                btnOk.Text = "Next"
                DmsCheckBox1.Visible = False
            Else
                btnOk.Text = "Ok"
                DmsCheckBox1.Visible = True
            End If
        End Set
    End Property

End Class
