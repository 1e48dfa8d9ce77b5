Imports DorleVo
Imports DorleVo.clsDmsData
Imports System.Windows.Forms

Public Class frmPriceListColour

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'create record and load all data held on record
        dms.createrecord("Colour", "PARAMETERS", "JUNK", ReadAction.Normal)
    End Sub

    'constructor used by maintainance screen from grid
    Public Sub New(ByVal Colour As String, ByVal Metallic As String, ByVal PrimeColour As String, ByVal Code As String)
        ' Unlike the Metallic setter, this stores the Metallic argument without checking it is "1"
        ' or "0".
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'create record and load all data held on record
        dms.createrecord("Colour", "PARAMETERS", "JUNK", ReadAction.Normal)
        ' Field numbers 1 to 4 match the Amc of the description box, metallic check box, prime
        ' colour lookup and code box, so change both together.
        dms.data("Colour", 1, 0, 0) = Colour
        dms.data("Colour", 2, 0, 0) = Metallic
        dms.data("Colour", 3, 0, 0) = PrimeColour
        dms.data("Colour", 4, 0, 0) = Code
    End Sub

    Private Sub frmPriceListColour_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' Only an empty description is refused; one made of spaces passes. Leaving here keeps
            ' the dialog open, because btnOk sets no DialogResult of its own.
            If dms.data("Colour", 1, 0, 0) = "" Then
                DmsMsgbox("Must have description!", MsgBoxStyle.Exclamation, "Colour Maintenance")
                Exit Sub
            End If

            DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As System.Exception
            ' Errors are only logged; the dialog stays open.
            WriteDiagnostics("QualaVel.frmPriceListColour.btnOk_Click - Error: " + ex.Message, Nothing)
            Exit Sub
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            DialogResult = DialogResult.Cancel
            Me.Close()
        Catch ex As System.Exception
            WriteDiagnostics("QualaVel.frmPriceListColour.btnCancel_Click - Error: " + ex.Message, Nothing)
            Exit Sub
        End Try
    End Sub

    Public Property Colour() As String
        Get
            Return dms.data("Colour", 1, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("Colour", 1, 0, 0) = Value
        End Set
    End Property

    ''' <summary>
    ''' Get or set the Metallic checkbox
    ''' </summary>
    ''' <value>Set to "1" or "0" to alter the setting</value>
    Public Property Metallic() As String
        Get
            Return dms.data("Colour", 2, 0, 0)
        End Get
        Set(ByVal Value As String)
            ' Any other value is ignored and the stored setting kept.
            If Value = "1" Or Value = "0" Then
                dms.data("Colour", 2, 0, 0) = Value
            End If
        End Set
    End Property

    Public Property PrimeColour() As String
        Get
            Return dms.data("Colour", 3, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("Colour", 3, 0, 0) = Value
        End Set
    End Property

    Public Property Code() As String
        Get
            Return dms.data("Colour", 4, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("Colour", 4, 0, 0) = Value
        End Set
    End Property

End Class
