''' <summary>
''' Collects up to three values on one form, each through a label and text box pair that appears
''' only once a caller sets that pair's label text. Loading the form creates a "tmp" record in dms.
''' Item reads that record back by line number. Clicking Add raises the Add event carrying the form
''' itself, so the handler reads the entries through Item after the user confirms. The DataType
''' properties pass each box's Type straight through to the matching control.
''' </summary>
Public Class frmNewMarketingBuildInputDataForm

    Public Event Add(ByVal form As frmNewMarketingBuildInputDataForm)

    Private Sub frmNewMarketingBuildInputDataForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' A failure here is only written to diagnostics, so the form still opens.
            dms.CreateRecordOnly("tmp")

        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmNewMarketingBuildInputDataForm.frmNewMarketingBuildInputDataForm_Load - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' No checks happen before raising, so the handler must cope with blank or partial entries.
        RaiseEvent Add(Me)

    End Sub

    Public Property Label_1() As String
        Get
            Return Label1.Text
        End Get
        Set(ByVal value As String)

            Try

                ' Setting the text also shows the label and its box together, and no setter ever
                ' hides them, so a pair stays visible once set, even to an empty string.
                Label1.Text = value
                Label1.Visible = True
                DmsTextBox1.Visible = True

            Catch ex As Exception

                WriteDiagnostics("JalriTo.frmNewMarketingBuildInputDataForm.Label_1 - Error: " & ex.Message, Nothing)

            End Try

        End Set
    End Property

    Public Property Label_2() As String
        Get
            Return Label2.Text
        End Get
        Set(ByVal value As String)

            Try

                Label2.Text = value
                Label2.Visible = True
                DmsTextBox2.Visible = True

            Catch ex As Exception

                WriteDiagnostics("JalriTo.frmNewMarketingBuildInputDataForm.Label_2 - Error: " & ex.Message, Nothing)

            End Try

        End Set
    End Property

    Public Property Label_3() As String
        Get
            Return Label3.Text
        End Get
        Set(ByVal value As String)

            Try

                Label3.Text = value
                Label3.Visible = True
                DmsTextBox3.Visible = True

            Catch ex As Exception

                WriteDiagnostics("JalriTo.frmNewMarketingBuildInputDataForm.Label_3 - Error: " & ex.Message, Nothing)

            End Try

        End Set
    End Property

    ''' <summary>
    ''' As the default property, form(2) means Item(2); LineNo goes unchanged into the second
    ''' argument of dms.data, and the last two arguments stay 0.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal LineNo As Integer) As String
        Get
            Return dms.data("tmp", LineNo, 0, 0)
        End Get
    End Property

    Public Property DataType_1() As DorleVo.DmsTextBox.DataType
        Get
            Return DmsTextBox1.Type
        End Get
        Set(ByVal value As DorleVo.DmsTextBox.DataType)
            ' The form keeps no copy; the getter reads back the same control's Type.
            DmsTextBox1.Type = value
        End Set
    End Property

    Public Property DataType_2() As DorleVo.DmsTextBox.DataType
        Get
            Return DmsTextBox2.Type
        End Get
        Set(ByVal value As DorleVo.DmsTextBox.DataType)
            DmsTextBox2.Type = value
        End Set
    End Property

    Public Property DataType_3() As DorleVo.DmsTextBox.DataType
        Get
            Return DmsTextBox3.Type
        End Get
        Set(ByVal value As DorleVo.DmsTextBox.DataType)
            DmsTextBox3.Type = value
        End Set
    End Property


End Class
