''' <summary>
''' A dialog that keeps five string values in fields 1 to 5 of a single "tmp" record on dms and
''' exposes them as properties, so a caller can fill them in before showing the form and read them
''' back after OK. The pay type and deduction controls are shown only while field 2 reads "1". That
''' visibility is checked again whenever Payable is set and whenever DmsCheckBox1 changes.
''' </summary>
Public Class frmNonProductiveCode
    Inherits TalvoTia.frmDmsBase


    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The "tmp" record must exist before any property reads or writes its fields, so it is
        ' created here, right after the designer controls are built.
        dms.CreateRecordOnly("tmp")
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmNonProductiveCode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' Setting DialogResult before closing is what lets a ShowDialog caller see OK and then
        ' read the properties.
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Public Property Description() As String
        Get
            Return dms.data("tmp", 1, 0, 0)
        End Get
        Set(ByVal value As String)
            dms.data("tmp", 1, 0, 0) = value
        End Set
    End Property

    ''' <summary>
    ''' Field 2 is written through datanumeric but tested through data against "1". For example, a
    ''' value stored as "1" shows the four pay controls, and any other reading, such as "0", hides
    ''' them.
    ''' </summary>
    Public Property Payable() As String
        Get
            Return dms.datanumeric("tmp", 2, 0, 0)
        End Get
        Set(ByVal value As String)
            dms.datanumeric("tmp", 2, 0, 0) = value
            If dms.data("tmp", 2, 0, 0) = "1" Then
                Me.lblPayType.Visible = True
                Me.txtPayType.Visible = True
                Me.lblPayDeduction.Visible = True
                Me.txtPaydeduction.Visible = True
            Else
                Me.lblPayType.Visible = False
                Me.txtPayType.Visible = False
                Me.lblPayDeduction.Visible = False
                Me.txtPaydeduction.Visible = False
            End If
        End Set
    End Property

    Public Property PayType() As String
        Get
            Return dms.data("tmp", 3, 0, 0)
        End Get
        Set(ByVal value As String)
            dms.data("tmp", 3, 0, 0) = value
        End Set
    End Property

    Public Property PayDeduction() As String
        Get
            Return dms.data("tmp", 4, 0, 0)
        End Get
        Set(ByVal value As String)
            dms.data("tmp", 4, 0, 0) = value
        End Set
    End Property

    Public Property Auth() As String
        Get
            Return dms.data("tmp", 5, 0, 0)
        End Get
        Set(ByVal value As String)
            dms.data("tmp", 5, 0, 0) = value
        End Set
    End Property

    ''' <summary>
    ''' This applies the same visibility rule as the Payable setter, so the pay controls follow
    ''' field 2 after the checkbox changes.
    ''' </summary>
    Private Sub DmsCheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsCheckBox1.CheckedChanged
        Try
            If dms.data("tmp", 2, 0, 0) = "1" Then
                Me.lblPayType.Visible = True
                Me.txtPayType.Visible = True
                Me.lblPayDeduction.Visible = True
                Me.txtPaydeduction.Visible = True
            Else
                Me.lblPayType.Visible = False
                Me.txtPayType.Visible = False
                Me.lblPayDeduction.Visible = False
                Me.txtPaydeduction.Visible = False
            End If
        Catch ex As Exception
            ' A failure is only logged and is not rethrown, so the dialog stays usable and the
            ' controls keep their previous visibility.
            Me.WriteDiagnostics("frmNonProductiveCode.vb_DmsCheckBox1_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsCheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox2.CheckedChanged

    End Sub
End Class
