' Modal prompt that asks for one line of text, optionally masked, and optionally a choice between
' two customer types. The caller builds it with the question and caption, shows it, then checks
' the DialogResult set by the OK or Cancel button before reading Answer and CustType. The text box
' turns yellow while focused and white when it loses focus, and errors are logged through
' clsDmsData.LogError.
Imports DevExpress.XtraEditors
Public Class frmDmsPopup
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Filled only by the four-argument constructor; the five-argument one leaves these at their
    ''' defaults.
    ''' </summary>
    Private _label As String
    Private _title As String
    Private _password As Boolean
    Private _selectCustType As Boolean

    ''' <summary>
    ''' Same as the four-argument constructor, but also prefills the text box with Text and stores
    ''' none of the arguments.
    ''' </summary>
    Public Sub New(ByVal Question As String, ByVal Title As String, ByVal password As Boolean, ByVal Text As String, ByVal selectCustType As Boolean)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.Label1.Text = Question
        Me.Text = Title
        TextBox1.Text = Text
        If password Then
            TextBox1.Properties.PasswordChar = "*"c
        End If
        ' The two type choices are made visible only here.
        If selectCustType = True Then
            RadioButton1.Visible = True
            RadioButton2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Stores the arguments in fields and applies them to the label, caption, mask and choice
    ''' boxes.
    ''' </summary>
    Public Sub New(ByVal label As String, ByVal title As String, ByVal password As Boolean, ByVal selectCustType As Boolean)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _label = label
        _title = title
        _password = password
        _selectCustType = selectCustType
        Me.Label1.Text = label
        Me.Text = title
        If password Then
            TextBox1.Properties.PasswordChar = "*"c
        End If
        If selectCustType = True Then
            RadioButton1.Visible = True
            RadioButton2.Visible = True
        End If

    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        TextBox1.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus

        Try
            TextBox1.BackColor = System.Drawing.Color.White
        Catch ex As Exception
            clsDmsData.LogError("frmDmsPopup_TextBox1_LostFocus - Error: " & ex.Message)
        End Try

    End Sub

    ReadOnly Property Answer() As String
        Get
            Try
                ' Assigning to the property name sets the value returned by Get.
                Answer = TextBox1.Text
            Catch ex As Exception
                clsDmsData.LogError("frmDmsPopup_Answer - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Gives "Business" when RadioButton1 is checked, "Customer" when RadioButton2 is checked, and
    ''' an empty string when neither is; since RadioButton2 is tested last, it wins if both are
    ''' checked.
    ''' </summary>
    ReadOnly Property CustType() As String
        Get
            Try
                Dim _selectedCustType As String
                _selectedCustType = ""
                If RadioButton1.Checked = True Then : _selectedCustType = "Business" : End If
                If RadioButton2.Checked = True Then : _selectedCustType = "Customer" : End If
                CustType = _selectedCustType
            Catch ex As Exception
                clsDmsData.LogError("frmDmsPopup_CustType - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Sets OK before closing, as btnCancel sets Cancel before closing.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            clsDmsData.LogError("frmDmsPopup_btnOk_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmDmsPopup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim GridSQL As String = String.Empty
        Catch ex As Exception
            clsDmsData.LogError("frmDmsPopup_frmDmsPopup_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Unlike OK, this handler has no error logging around it.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
